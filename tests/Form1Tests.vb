' Each test works on the main form as the program does: the My.Forms default instance that
' Preferences, FleSave and unlock reach as Form1. Registry values written here are deleted again.
Public Class Form1Tests

    ''' <summary>
    ''' Points at the shared default instance rather than a new form, so control state carries over
    ''' between tests. Tests that depend on ListBox1's contents clear or replace it first.
    ''' </summary>
    Private ReadOnly main As Form1 = Resume_Filter.My.MyProject.Forms.Form1

    ''' <summary>
    ''' Passing False means a key that is already gone raises no error, so cleanup works even when a
    ''' save step wrote nothing.
    ''' </summary>
    Private Shared Sub DeleteKey(ByVal name As String)
        Registry.CurrentUser.DeleteSubKeyTree(name, False)
    End Sub

    <Fact>
    Public Sub StartScanListsExactlyTheFilesHoldingAKeyword()
        ' A new folder with a random name under the temp path keeps leftover files from adding
        ' matches.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        ' a.txt has SQL on the first of two lines, b.txt has neither keyword, and c.txt has Cobol
        ' followed by a line break. The scan should therefore return a.txt and c.txt.
        IO.File.WriteAllText(IO.Path.Combine(folder, "a.txt"), "Knows SQL" & vbCrLf & "and more")
        IO.File.WriteAllText(IO.Path.Combine(folder, "b.txt"), "Gardener")
        IO.File.WriteAllText(IO.Path.Combine(folder, "c.txt"), "Cobol" & vbCrLf)
        ' A subfolder is not a file to read.
        IO.Directory.CreateDirectory(IO.Path.Combine(folder, "sub"))
        main.TextBox1.Text = folder
        main.FrstKeyMenuItem.Text = "SQL"
        main.ScndKeyMenuItem.Text = "Cobol"
        ' An empty keyword box takes no part in the search.
        main.ThrdToolStripMenuItem.Text = ""
        main.FrthToolStripMenuItem.Text = ""
        main.FthToolStripMenuItem.Text = ""
        main.paidbox.Checked = True
        ' PerformClick runs the Start Scan Click handler directly, so the assertion reads ListBox1
        ' after the handler returns.
        main.StartScanToolStripMenuItem1.PerformClick()
        ' Sorting both sides removes any dependence on file enumeration order, and the sub folder
        ' must not appear.
        Assert.Equal({IO.Path.Combine(folder, "a.txt"), IO.Path.Combine(folder, "c.txt")},
                     main.ListBox1.Items.Cast(Of String)().OrderBy(Function(f) f))
        IO.Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub ClearKeywordsEmptiesAllFiveBoxes()
        main.FrstKeyMenuItem.Text = "SQL"
        main.ScndKeyMenuItem.Text = "Cobol"
        main.ClearKeywordsMenuItem.PerformClick()
        ' Only two boxes were filled, but all five are checked, so values left from other tests
        ' must be cleared too.
        Assert.All({main.FrstKeyMenuItem, main.ScndKeyMenuItem, main.ThrdToolStripMenuItem, main.FrthToolStripMenuItem, main.FthToolStripMenuItem},
                   Sub(box) Assert.Equal("", box.Text))
    End Sub

    <Fact>
    Public Sub ClearListGoesThroughClearResults()
        main.ListBox1.Items.Add("a.txt")
        main.lstclearMenuItem.PerformClick()
        Assert.Empty(main.ListBox1.Items)
    End Sub

    <Fact>
    Public Sub DeleteSelectedRemovesOnlyTheSelectedEntry()
        main.ListBox1.Items.Clear()
        main.ListBox1.Items.AddRange({"a.txt", "b.txt", "c.txt"})
        ' Index 1 is b.txt, and the remaining items must keep their order: a.txt, then c.txt.
        main.ListBox1.SelectedIndex = 1
        main.DeleteSelectedToolStripMenuItem.PerformClick()
        Assert.Equal({"a.txt", "c.txt"}, main.ListBox1.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub SaveSearchAsWritesTheListWhereSearchHistoryOpens()
        main.ListBox1.Items.Clear()
        main.ListBox1.Items.AddRange({"/cv/a.txt", "/cv/c.txt"})
        ' The new FleSave is never shown. savsearch still reads the list from the Form1 default
        ' instance, which is why the items go into main.ListBox1.
        Dim saver As New FleSave
        saver.nameBox.Text = IO.Path.GetRandomFileName()
        saver.savsearch()
        ' Rebuilds the path savsearch writes to, so the file can be read back and then deleted.
        Dim saved As String = IO.Path.Combine("C:\Program Files\Ixravo Resume Filter\Searches\", saver.nameBox.Text & ".txt")
        Assert.Equal({"/cv/a.txt", "/cv/c.txt"}, IO.File.ReadAllLines(saved))
        IO.File.Delete(saved)
    End Sub

    <Fact>
    Public Sub DefaultFolderSavedInSettingsComesBack()
        Dim settings As New Preferences
        settings.defaultFolderBox.Text = "/home/cv"
        settings.savfldrpath()
        ' TextBox1 is emptied first, so the value can only come from the saved setting.
        main.TextBox1.Text = ""
        main.getdefaultfolder()
        ' Deleting the key before the assertion means a failing assert does not leave it behind.
        DeleteKey("SOFTWARE\\Resume Filter\\Default Folder\\")
        Assert.Equal("/home/cv", main.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub SavedBackColorComesBackAndAnEmptyOneIsIgnored()
        Dim settings As New Preferences
        settings.bckcolorchoicebox.Text = Color.Red.Name
        settings.setbackclr()
        main.getbackcolor()
        Assert.Equal(Color.Red, main.ListBox1.BackColor)
        ' Saving an empty name and reading it again must leave the earlier Red in place.
        settings.bckcolorchoicebox.Text = ""
        settings.setbackclr()
        main.getbackcolor()
        DeleteKey("SOFTWARE\\Resume Filter\\List Backcolor\\")
        Assert.Equal(Color.Red, main.ListBox1.BackColor)
    End Sub

    <Fact>
    Public Sub SavedListColoursAreAppliedWhenTheMainFormLoads()
        Dim settings As New Preferences
        ' 255, 128, 64 is not a named color, so Name is the hex ARGB text ffff8040, which must
        ' round-trip as well.
        settings.bckcolorchoicebox.Text = Color.FromArgb(255, 128, 64).Name
        settings.setbackclr()
        settings.forecolorchoicebox.Text = Color.Navy.Name
        settings.setforclr()
        ' A new Form1 rather than the default instance, so its Load handler runs on Show and
        ' applies the saved colors.
        Using loaded As New Form1
            Try
                loaded.Show()
            Finally
                ' Keys are removed once Show has run Load, inside Finally so cleanup happens even
                ' if Show throws.
                DeleteKey("SOFTWARE\\Resume Filter\\List Backcolor\\")
                DeleteKey("SOFTWARE\\Resume Filter\\List Forecolor\\")
            End Try
            Assert.Equal(Color.FromArgb(255, 128, 64), loaded.ListBox1.BackColor)
            Assert.Equal(Color.Navy, loaded.ListBox1.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub PrintListPrintsTheStagedListOnThePage()
        ' Print List leaves the list in RichTextBox1, one entry a line, before PrintDocument1.Print().
        main.RichTextBox1.Text = "/cv/a.txt" & Chr(13) & "/cv/c.txt" & Chr(13)
        ' PreviewPrintController renders pages to images instead of a printer, so the test needs
        ' no printer.
        Dim preview As New Printing.PreviewPrintController
        main.PrintDocument1.PrintController = preview
        main.PrintDocument1.Print()
        Dim pages As Printing.PreviewPageInfo() = preview.GetPreviewPageInfo()
        Assert.Single(pages)
        Using page As New Bitmap(pages(0).Image)
            ' Walks every pixel by a flat index: column i Mod Width, row i \ Width. With width
            ' 850, index 1701 is pixel (1, 2). At least one pixel darker than half brightness
            ' shows that text was drawn.
            Assert.Contains(Enumerable.Range(0, page.Width * page.Height),
                            Function(i) page.GetPixel(i Mod page.Width, i \ page.Width).GetBrightness() < 0.5)
        End Using
    End Sub

    <Fact>
    Public Sub UnlockWritesTheUserNameWhereCheckforuserReadsIt()
        Dim unlocker As New unlock
        unlocker.usrnameBox.Text = "tester"
        unlocker.savusername()
        ' Reads the value straight from the key savusername writes, without going through
        ' Form1.checkforuser.
        Dim saved As Object = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Resume Filter\\User Name").GetValue("user")
        DeleteKey("SOFTWARE\\Resume Filter\\User Name")
        Assert.Equal("tester", saved)
    End Sub
End Class
