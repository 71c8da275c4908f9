' Stand-in for the third-party RichTextBoxLinks control, which no package registry serves.
' Form1 uses only RichTextBox's own members, so RichTextBoxEx is a plain RichTextBox.
Namespace RichTextBoxLinks
    Public Class RichTextBoxEx
        Inherits System.Windows.Forms.RichTextBox
    End Class
End Namespace
