Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs the program's forms on a UI thread of their own and answers the modal windows that they
' open: each one is recorded (caption and message) and handed to the next answer in the queue,
' or accepted when the queue is empty.
Public Module UI

    Public ReadOnly Shown As New List(Of String)
    Public ReadOnly Answers As New Queue(Of Action(Of Form))

    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Dim watcher As New System.Windows.Forms.Timer With {.Interval = 50}
                                     AddHandler watcher.Tick, AddressOf Answer
                                     watcher.Start()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                     watcher.Stop()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                         f.Dispose()
                                     Next
                                 End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.IsBackground = True
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(GarnoNor.My.Resources.RKSoftware, False)
        Shown.Clear()
        Answers.Clear()
        seen.Clear()
        handled.Clear()
        worker.Start()
        If Not worker.Join(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("The form did not finish.")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Private ReadOnly handled As New HashSet(Of Form)
    Private ReadOnly seen As New Dictionary(Of Form, Integer)

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not (f.Modal AndAlso f.Visible) Then Continue For
            seen(f) = If(seen.ContainsKey(f), seen(f), 0) + 1
            ' A file dialog reads its folder on another thread: it is answered once that is done.
            Dim wait As Integer = If(f.GetType().Name = "DialogForm", 20, 1)
            If seen(f) > wait AndAlso handled.Add(f) Then
                Dim message As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Shown.Add(f.Text & If(message Is Nothing, "", ": " & CStr(message.GetValue(f))))
                Dim reply As Action(Of Form) = AddressOf Accept
                If Answers.Count > 0 Then reply = Answers.Dequeue()
                ' Answered after this tick, so that a window the answer opens gets its own ticks.
                Dim window As Form = f
                f.BeginInvoke(New MethodInvoker(Sub() reply(window)))
            End If
        Next
    End Sub

    Private Sub Accept(ByVal f As Form)
        If f.AcceptButton IsNot Nothing Then
            f.AcceptButton.PerformClick()
        Else
            f.DialogResult = DialogResult.OK
        End If
    End Sub

    ' Lets the form handle what is waiting: events, timers, modal windows.
    Public Sub Pump()
        For i As Integer = 1 To 20
            Application.DoEvents()
            Thread.Sleep(10)
        Next
    End Sub

    ' Starts the program's main form as a user meets it.
    Public Function StartMain() As GarnoNor.Main
        Dim form As New GarnoNor.Main()
        form.Show()
        Pump()
        Shown.Clear()
        Return form
    End Function

    ' A click as the user makes it, for controls that have no PerformClick.
    Public Sub Click(ByVal target As Control)
        Raise(target, "OnClick")
    End Sub

    ' Raises a control's event through its protected On... method, as the user's action does.
    Public Sub Raise(ByVal target As Control, ByVal onEvent As String)
        target.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ' Fills in every field that Create Will checks.
    Public Sub FillRequired(ByVal form As GarnoNor.Main)
        form.FullNameRTB.Text = "Jane Doe"
        form.AddressRTB1.Text = "1 High Street"
        form.cityRTB.Text = "Springfield"
        form.stateRTB.Text = "Oregon"
        form.countryRTB.Text = "USA"
        form.zipRTB.Text = "97000"
        form.primaryExecutorRTB.Text = "John Roe"
        form.primaryExecutorAddressRTB.Text = "2 Low Road"
        form.primaryExecutorOccupationRTB.Text = "Lawyer"
        form.secondaryExecutorRTB.Text = "Mary Poe"
        form.secondaryExecutorAddressRTB.Text = "3 Mill Lane"
        form.secondaryExecutorOccupationRTB.Text = "Teacher"
        form.cremationRB.Checked = True
    End Sub

    Public Function Field(ByVal owner As Object, ByVal name As String) As Object
        Return owner.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner)
    End Function

End Module
