''' <summary>
''' Shows the log of one type (sLogType, e.g. "I" for the integrity check), a text file per type
''' next to the exe.
''' </summary>
Public Class frmShowLog

    Public sLogType As String

    Friend Shared Function LogFile(ByVal logType As String) As String
        Return Application.StartupPath & "\calranor_" & logType & ".log"
    End Function

    Private Sub frmShowLog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If sLogType = "I" Then Me.Text = "Kontrola integrity dávky"
        If System.IO.File.Exists(LogFile(sLogType)) Then
            txtLog.Lines = System.IO.File.ReadAllLines(LogFile(sLogType), System.Text.Encoding.UTF8)
        End If
        txtLog.Select(0, 0)
    End Sub
End Class
