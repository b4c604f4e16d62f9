''' <summary>
''' The Continue button closes this dialog with DialogResult OK; no cancel button exists.
''' </summary>
Public Class BatchTitleChange

End Class
