' Declares the controls and private state of a partial Windows Forms class, plus two functions
' imported from the native DNA.DLL. Each control is a WithEvents field, so Handles clauses can
' attach to its events. Every field here starts at its default value, except PK, which is loaded
' from the ProductKey resource when the form is constructed.
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports System.Text.Encoding

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access makes these controls reachable from other code in the same assembly, not only
    ''' from within this form.
    ''' </summary>
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents totalAllocatedTB As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents createWillBtn As System.Windows.Forms.Button
    Friend WithEvents minorChildrenCB As System.Windows.Forms.CheckBox
    Friend WithEvents residuePurposeRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents OKBtn As System.Windows.Forms.Button
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents formToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents PreferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TurnToolTipsOffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' This control's type comes from the RichTextBoxPrintCtrl assembly, so the form will neither
    ''' build nor load without a reference to it. It is a separate field from testamentRTB, and
    ''' the two do not share content.
    ''' </summary>
    Friend WithEvents lastWillRTB As RichTextBoxPrintCtrl.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents btnActivate As System.Windows.Forms.Button

    ''' <summary>
    ''' String fields start as Nothing, not an empty string, until they are assigned.
    ''' </summary>
    Private myHeaderFont As String
    Private countryOfResidence As String
    Private stateOfResidence As String
    Private myTTText As String
    Private fileName As String
    Private strFullPathToFileName As String
    Private strFileName As String

    Private homeDirectory As String
    ''' <summary>
    ''' Boolean fields start as False and Integer fields as 0, so any flag or counter here reads
    ''' that way until it is set.
    ''' </summary>
    Private aboutYouFirstEntry As Boolean
    Private executorFirstEntry As Boolean
    Private percentageError As Boolean
    Private transplantation As Boolean
    Private noMinorChildren As Boolean
    Private guardianFirstEntry As Boolean
    Private readFromFile As Boolean
    Private FileSaved As Boolean
    Private aboutYouCount As Integer
    Private executorsCount As Integer
    Private totalPercentage As Integer
    Private percentage As Integer
    Private hideTooltips As Integer
    Private hideHelp As Integer
    Private firstTime As Integer
    Private checkPrint As Integer
    Private backslashPos As Integer
    Private fullPath As String
    Private cdmPath As String
    Private cdmFilename As String
    Private oldCdm As String

    ''' <summary>
    ''' Field initializers run as part of construction, so this resource read happens each time a
    ''' Main instance is created.
    ''' </summary>
    Private PK As String = My.Resources.ProductKey 'program key 
    ''' <summary>
    ''' Declared Short, the same type that both DNA.DLL functions return.
    ''' </summary>
    Private errno As Short
    Private err_no As Short
    Private errMessage As String

    Private swActivated As Boolean

    ''' <summary>
    ''' A Declare with no Ansi or Unicode modifier marshals strings as ANSI. DNA.DLL is located only
    ''' on the first call, so if it is absent, a DllNotFoundException is raised at that call rather
    ''' than at load.
    ''' </summary>
    Declare Function DNA_ProtectionOK Lib "DNA.DLL" (ByVal product_key As String, ByVal Request_EvalCode As Short, ByVal Use_MachineID As Short) As Short

    ''' <summary>
    ''' Uses the same default ANSI marshalling and the same first-call loading of DNA.DLL as the
    ''' declaration above.
    ''' </summary>
    Declare Function DNA_SetCDMPathName Lib "DNA.DLL" (ByVal path_name As String) As Short


End Class
