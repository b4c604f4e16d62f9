''' <summary>
''' Shows the log of one type (sLogType, e.g. "I" for the integrity check): a text file per type
''' next to the exe, in the document window.
''' </summary>
Public Class frmShowLog
    Inherits RozhranieDisplay

    Public sLogType As String

    Public Sub New()
        MyBase.New(DocumentsType.BatchView)
    End Sub

    Friend Shared Function LogFile(ByVal logType As String) As String
        Return Application.StartupPath & "\calranor_" & logType & ".log"
    End Function

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        Link = LogFile(sLogType)
        MyBase.OnLoad(e)
        Me.Text = "Log"
    End Sub
End Class
