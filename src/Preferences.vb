Imports Microsoft.Win32
''' <summary>
''' Colour choices apply to the list at once, but reach the registry under HKEY_CURRENT_USER only if
''' the matching box is ticked. The folder is saved only through saveButton.
''' </summary>
Public Class Preferences
    Public myCaller As Form1
    Private Sub Preferences_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ofd As New ColorDialog
        ofd.AnyColor = True
        Dim result As DialogResult = ofd.ShowDialog
        ' Cancel leaves the list, text box and registry unchanged.
        If result = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        Form1.ListBox1.BackColor = ofd.Color
        ' Name is a known colour name or, for an unnamed colour, ARGB in hex. For example, opaque
        ' RGB 255,128,64 gives "ffff8040".
        bckcolorchoicebox.Text = ofd.Color.Name
        ' The box must be ticked before choosing; ticking it afterwards does not save the colour
        ' already chosen.
        If CheckBox1.CheckState = CheckState.Checked Then
            ' setbackclr writes the text box, so the text must be set before this call.
            setbackclr()
        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim ofd As New ColorDialog
        ofd.AnyColor = False
        Dim result As DialogResult = ofd.ShowDialog
        If result = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        Form1.ListBox1.ForeColor = ofd.Color
        forecolorchoicebox.Text = ofd.Color.Name
        If CheckBox2.CheckState = CheckState.Checked Then
            setforclr()
        End If

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Clicking the picture runs the same path as the button, including the save check.
        Button1.PerformClick()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Button2.PerformClick()
    End Sub
    ''' <summary>
    ''' Writes whatever bckcolorchoicebox holds, even an empty string.
    ''' </summary>
    Public Sub setbackclr()
        Dim mbckclrRegKey As Microsoft.Win32.RegistryKey
        'Chksubkey for List Backcolor Key if not exist creates new key
        mbckclrRegKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Resume Filter\\List Backcolor\\", True)
        If mbckclrRegKey Is Nothing Then
            'Create new List Backcolor key under Current User-Software-Resume Filter
            mbckclrRegKey = Registry.CurrentUser.CreateSubKey("SOFTWARE\\Resume Filter\\List Backcolor\\")
        End If
        Application.DoEvents()
        'Save bckcolorchoicebox String In Registry KEY
        mbckclrRegKey.SetValue("Backcolor", bckcolorchoicebox.Text)
        mbckclrRegKey.Close()
    End Sub
    Public Sub setforclr()
        Dim mbckclrRegKey As Microsoft.Win32.RegistryKey
        'Chksubkey for List Forecolor Key if not exist creates new key
        mbckclrRegKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Resume Filter\\List Forecolor\\", True)
        If mbckclrRegKey Is Nothing Then
            'Create new List Forecolor key under Current User-Software-Resume Filter
            mbckclrRegKey = Registry.CurrentUser.CreateSubKey("SOFTWARE\\Resume Filter\\List Forecolor\\")
        End If
        Application.DoEvents()
        'Save forecolorchoicebox String In Registry KEY
        mbckclrRegKey.SetValue("Forecolor", forecolorchoicebox.Text)
        mbckclrRegKey.Close()
    End Sub

    Private Sub brwseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles brwseButton.Click
        Dim fbrowse As New FolderBrowserDialog
        Dim Result As DialogResult = fbrowse.ShowDialog
        If Result = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        defaultFolderBox.Text = fbrowse.SelectedPath

    End Sub

    Private Sub saveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveButton.Click
        ' Only an empty box is rejected; the folder is not checked for existence.
        If defaultFolderBox.Text = "" Then
            MsgBox("No path entered to save.")
            Exit Sub
        End If
        savfldrpath()
        MsgBox("Path saved " & defaultFolderBox.Text)
    End Sub
    Public Sub savfldrpath()
        Dim fdrsavekey As Microsoft.Win32.RegistryKey
        'Chksubkey for Default Folder Key if not exist creates new key
        fdrsavekey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Resume Filter\\Default Folder\\", True)
        If fdrsavekey Is Nothing Then
            'Create new Default Folder key under Current User-Software-Resume Filter
            fdrsavekey = Registry.CurrentUser.CreateSubKey("SOFTWARE\\Resume Filter\\Default Folder\\")
        End If
        Application.DoEvents()
        'Save defaultFolderBox String In Registry KEY
        fdrsavekey.SetValue("Folder", defaultFolderBox.Text)
        fdrsavekey.Close()
    End Sub
End Class
