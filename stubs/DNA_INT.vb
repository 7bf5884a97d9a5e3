' STAND-IN: DNA_INT, the interface module of an outside licence vendor's DNA.DLL, can't be had
' here. This module takes its place with the members the program calls. It always refuses: it
' never reports the software activated and sends nothing anywhere.
Imports System.IO
Imports System.Security.Cryptography

Module DNA_INT

    ' The stand-in's one answer: the activation service can't be reached.
    Public Const DNA_ERR_NO_SERVICE As Short = 2

    Public Function DNA_Validate(ByVal product_key As String) As Short
        Return DNA_ERR_NO_SERVICE
    End Function

    Public Function DNA_Query(ByVal product_key As String, ByVal activation_code As String) As Short
        Return DNA_ERR_NO_SERVICE
    End Function

    Public Function DNA_Activate(ByVal product_key As String, ByVal activation_code As String, ByVal password As String, ByVal email As String) As Short
        Return DNA_ERR_NO_SERVICE
    End Function

    Public Function DNA_Reactivate(ByVal product_key As String, ByVal activation_code As String, ByVal password As String, ByVal new_password As String) As Short
        Return DNA_ERR_NO_SERVICE
    End Function

    Public Function DNA_SendPassword(ByVal product_key As String, ByVal activation_code As String) As Short
        Return DNA_ERR_NO_SERVICE
    End Function

    Public Function DNA_SendEvalCode(ByVal product_key As String, ByVal email As String, ByVal flags As Short) As Short
        Return DNA_ERR_NO_SERVICE
    End Function

    Public Function DNA_Error(ByVal err_code As Short) As String
        Select Case err_code
            Case DNA_ERR_NO_SERVICE
                Return "The activation service cannot be reached. The software stays unactivated."
            Case Else
                Return "Licence error " & err_code & "."
        End Select
    End Function

    ' The stand-in holds no licence, so it has no parameters to give.
    Public Function DNA_Param(ByVal name As String) As String
        Return ""
    End Function

    Public Function DNA_SetLanguage(ByVal language As Short) As Short
        Return 0
    End Function

    ' The file's MD5 hash in upper-case hex, or "" when the file is missing.
    Public Function MD5File(ByVal path As String) As String
        If Not File.Exists(path) Then Return ""
        Using md5 As MD5 = MD5.Create(), stream As FileStream = File.OpenRead(path)
            Return BitConverter.ToString(md5.ComputeHash(stream)).Replace("-", "")
        End Using
    End Function

End Module
