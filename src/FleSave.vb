''' <summary>
''' Saves the main form's current result list under a name the user types. The Save button rejects
''' an empty name. savsearch then writes each ListBox1 entry of the Form1 default instance as one
''' line of a file named nameBox.Text plus .txt. It creates the Searches folder first if needed,
''' overwrites any file with that name, and closes the dialog.
''' </summary>
Public Class FleSave

    Private Sub saveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveButton.Click
        If nameBox.Text = "" Then
            MsgBox("No name entered to save.")
            Exit Sub
        End If
        savsearch()
        MsgBox("Search saved " & nameBox.Text)
        Me.Close()
    End Sub
    Public Sub savsearch()
        'The folder that Search History opens
        Dim srchfolder As String = "C:\Program Files\Ixravo Resume Filter\Searches\"
        If System.IO.Directory.Exists(srchfolder) = False Then
            System.IO.Directory.CreateDirectory(srchfolder)
        End If
        Using outputFile As New System.IO.StreamWriter(System.IO.Path.Combine(srchfolder, nameBox.Text & ".txt"))
            For Each itm In Form1.ListBox1.Items
                outputFile.WriteLine(itm)
            Next
        End Using
    End Sub
End Class
