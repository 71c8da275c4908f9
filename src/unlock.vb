Public Class unlock

    Private Sub unlkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles unlkButton.Click
        If usrnameBox.Text = "" Then
            MsgBox("No user name entered.")
            Exit Sub
        End If
        savusername()
        Form1.checkforuser()
    End Sub
    Public Sub savusername()
        Dim usrsavekey As Microsoft.Win32.RegistryKey
        'Chksubkey for User Name Key if not exist creates new key
        usrsavekey = My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE\\Resume Filter\\User Name", True)
        If usrsavekey Is Nothing Then
            usrsavekey = My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\\Resume Filter\\User Name")
        End If
        'Save usrnameBox String In Registry KEY, where checkforuser reads it
        usrsavekey.SetValue("user", usrnameBox.Text.ToString)
    End Sub
End Class
