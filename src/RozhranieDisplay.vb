''' <summary>
''' Which document the window shows. The two program documents are UTF-8 text files in the Docs
''' folder next to the exe; a batch is the file named by Link.
''' </summary>
Public Enum DocumentsType
    Rozhranie
    ChangeLog
    BatchView
End Enum

''' <summary>
''' Shows a document as read-only text. Callers set Link after New and before Show; only
''' BatchView reads it.
''' </summary>
Public Class RozhranieDisplay

    Public Link As String
    Private myDocumentType As DocumentsType

    Public Sub New(ByVal documentType As DocumentsType)
        InitializeComponent()
        myDocumentType = documentType
    End Sub

    Private Sub RozhranieDisplay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ReadAllLines accepts any line ending and Lines joins them with CR LF, which the text box
        ' needs to break lines.
        Select Case myDocumentType
            Case DocumentsType.Rozhranie
                Me.Text = "Popis rozhrania"
                txtDocument.Lines = System.IO.File.ReadAllLines(Application.StartupPath & "\Docs\Rozhranie.txt", System.Text.Encoding.UTF8)
            Case DocumentsType.ChangeLog
                Me.Text = "Súpis zmien"
                txtDocument.Lines = System.IO.File.ReadAllLines(Application.StartupPath & "\Docs\SupisZmien.txt", System.Text.Encoding.UTF8)
            Case DocumentsType.BatchView
                ' The batch is written with the system's default code page, so it is read the same way.
                Me.Text = "Náhľad dávky"
                txtDocument.Lines = System.IO.File.ReadAllLines(Link, System.Text.Encoding.Default)
        End Select
        txtDocument.Select(0, 0)
    End Sub
End Class
