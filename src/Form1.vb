''' <summary>
''' A form for scanning a chosen folder for files that contain any of up to five keywords; the
''' keywords are held in the Text of five menu items and the matching paths are collected in
''' ListBox1. Timer1 counts seconds in txtTime, and at the count of 3 it starts the registration
''' chain checkforuser → remotelookup → getipaddress → compareips. That chain passes its state
''' through hidden controls: localregval holds the file name, ipaddrssTextBox holds the address, and
''' paidbox holds the registered flag. paidbox then gates the later features: unregistered runs stop
''' the scan after the first hit and block printing and multiple scanning. List colours and the
''' default folder are read from HKCU at load time.
''' </summary>
Public Class Form1

    Private Sub ClearKeywordsMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearKeywordsMenuItem.Click
        ' Empty texts count as no keyword, because the scan's match test skips any keyword of zero
        ' length. The first item no longer reads "First", so the placeholder prompt at scan start
        ' will not appear.
        FrstKeyMenuItem.Text = ""
        ScndKeyMenuItem.Text = ""
        ThrdToolStripMenuItem.Text = ""
        FrthToolStripMenuItem.Text = ""
        FthToolStripMenuItem.Text = ""
    End Sub
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The list fills the client area with 30 pixels left for the menu. The folder box is then
        ' centred horizontally.
        ListBox1.Height = Me.Height - 30
        ListBox1.Width = Me.Width
        ' Integer halving of the form width minus floating halving of the box width: for a form
        ' 601 wide and a box 201 wide this gives 300 - 100.5 = 199.5, and CInt rounds that to
        ' even, giving 200.
        TextBox1.Left = CInt(Me.Width \ 2 - TextBox1.Width / 2)
        TextBox1.Focus()
        ' Each of these returns without change when its registry key or value is absent, so the
        ' designer defaults remain.
        getbackcolor()
        getforecolor()
        getdefaultfolder()
    End Sub

    Private Sub ChooseFolderMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ChooseFolderMenuItem.Click
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then
            TextBox1.Text = FolderBrowserDialog1.SelectedPath.ToString
        End If
    End Sub
    Private Const wdFindStop As Integer = 0

    Private Sub StartScanToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartScanToolStripMenuItem1.Click
        ListBox1.Items.Clear()
        Dim oneFile As String
        Dim afilesearch As Array
        Dim MSword() As System.Diagnostics.Process
        ' A scan is refused while any process named WINWORD is running; the user may either have
        ' those processes killed or stop here.
        MSword = System.Diagnostics.Process.GetProcessesByName("WINWORD")
        If MSword.Count > 0 Then
            Dim mesg As String = "MS-Word must be closed before proceeding." & Chr(13) _
                        & "Would you like To force MS-Word to close?"
            Dim Ttle As String = "Close MS-Word?"
            Dim stlye As MsgBoxStyle = MsgBoxStyle.YesNo
            Dim res As MsgBoxResult = MsgBox(mesg, stlye, Ttle)
            If res = MsgBoxResult.Yes Then
                Dim msword1() As System.Diagnostics.Process
                msword1 = System.Diagnostics.Process.GetProcessesByName("WINWORD")
                For Each msw As Process In msword1
                    msw.Kill()
                Next
                ' Gives the killed processes a moment to exit before the files are opened.
                System.Threading.Thread.Sleep(600)
            End If

            If res = MsgBoxResult.No Then
                MsgBox("MS-Word to be closed manually.")
                Exit Sub
            End If

        End If
        ' An empty path is rejected before Directory.Exists is called.
        If TextBox1.Text = "" Then
            MsgBox("You must start by selecting a folder" & Chr(13) & "Then select desired keywords.")
            Exit Sub
        End If

        If System.IO.Directory.Exists(TextBox1.Text.ToString) = False Then
            MsgBox("Windows can't find " & TextBox1.Text)

        Else
            ' "First" is the designer's placeholder keyword, so this asks for confirmation before
            ' a scan that uses it.
            If FrstKeyMenuItem.Text = "First" Then
                Dim mesg As String = "Are you sure you want to continue using the current keyword?" & Chr(13) _
                  & "It appears you haven't yet chosen a unique keyword for this search."
                Dim Ttle As String = "Start scanning?"
                Dim stlye As MsgBoxStyle = MsgBoxStyle.YesNo
                Dim res As MsgBoxResult = MsgBox(mesg, stlye, Ttle)
                If res = MsgBoxResult.No Then Exit Sub
            End If

            Dim adir As String = TextBox1.Text.ToString
            ' Only files directly in the folder are scanned, not those in subfolders, and each one
            ' is read as plain text whatever its type.
            afilesearch = System.IO.Directory.GetFiles(adir)
            For Each oneFile In afilesearch
                ' RTBExtnded is reused as a scratch buffer, so it is cleared for each file before
                ' that file's lines are appended with Chr(13) separators.
                RTBExtnded.Clear()
                Dim objreader As New System.IO.StreamReader(oneFile)
                Do While objreader.EndOfStream = False
                    RTBExtnded.Text = RTBExtnded.Text & objreader.ReadLine & Chr(13)
                Loop
                objreader.Close()

                ' And binds tighter than Or, so each clause is "contains keyword and keyword is
                ' non-empty". The length test is needed because Contains("") is always True, which
                ' would otherwise match every file.
                If RTBExtnded.Text.Contains(FrstKeyMenuItem.Text) And FrstKeyMenuItem.Text.Length > 0 Or _
                   RTBExtnded.Text.Contains(ScndKeyMenuItem.Text) And ScndKeyMenuItem.Text.Length > 0 Or _
                   RTBExtnded.Text.Contains(ThrdToolStripMenuItem.Text) And ThrdToolStripMenuItem.Text.Length > 0 Or _
                   RTBExtnded.Text.Contains(FrthToolStripMenuItem.Text) And FrthToolStripMenuItem.Text.Length > 0 Or _
                   RTBExtnded.Text.Contains(FthToolStripMenuItem.Text) And FthToolStripMenuItem.Text.Length > 0 Then
                    ' Skips paths that are already listed, so the list holds no duplicates.
                    If ListBox1.Items.Contains(oneFile) Then
                    Else
                        ListBox1.Items.Add(oneFile)
                    End If
                End If

                ' Lets the form repaint and take input between files during a long scan.
                System.Windows.Forms.Application.DoEvents()


                ' While unregistered, the loop ends as soon as the list holds one entry, and the
                ' order page is opened.
                If paidbox.CheckState = CheckState.Unchecked And ListBox1.Items.Count >= 1 Then
                    MsgBox("Only one result can be shown for your search while unregistered." & Chr(13) & _
                    "For complete results register Ixravo Resume Filter online now.")
                    OrderToolStripMenuItem.PerformClick()
                    Exit Sub
                End If

            Next

        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if wired elsewhere. The menu item's handler is
    ''' ClearResultsToolStripMenuItem_Click_1, which clears without asking.
    ''' </summary>
    Private Sub ClearResultsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mesg As String = "Are you sure you want to clear current results?"
        Dim Ttle As String = "Clear results?"
        Dim stlye As MsgBoxStyle = MsgBoxStyle.YesNo
        Dim res As MsgBoxResult = MsgBox(mesg, stlye, Ttle)
        If res = MsgBoxResult.Yes Then ListBox1.Items.Clear()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Dim mesg As String = "Are you sure you want to exit?"
        Dim Ttle As String = "Exit program?"
        Dim stlye As MsgBoxStyle = MsgBoxStyle.YesNo
        Dim res As MsgBoxResult = MsgBox(mesg, stlye, Ttle)
        ' End terminates the process at once, without raising the form's closing events.
        If res = MsgBoxResult.Yes Then End
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens the selected path with its associated program through the shell.
        Dim resmV As String = ListBox1.Items(ListBox1.SelectedIndex).ToString
        Process.Start(resmV.ToString)
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim abtfrm As AboutBox1
        abtfrm = New AboutBox1
        abtfrm.Show()
    End Sub

    Private Sub ViewResumeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewResumeToolStripMenuItem.Click
        ' SelectedIndex is -1 when nothing is selected; the guard avoids indexing the list with
        ' it.
        If ListBox1.SelectedIndex = -1 Then
            MsgBox("No entry selected")
        Else
            Dim resmV As String = ListBox1.Items(ListBox1.SelectedIndex).ToString
            Process.Start(resmV.ToString)
        End If
    End Sub

    ''' <summary>
    ''' The elapsed-second counter is kept as text in txtTime. Each tick parses it, adds one and
    ''' writes it back, which raises txtTime_TextChanged.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim atimer As String = txtTime.Text
        Dim btimer As Integer = atimer
        Dim stimer As Integer = btimer + 1
        txtTime.Text = stimer
    End Sub

    Private Sub txtTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTime.TextChanged
        ' Counting is ignored while loadinTimer runs. checkforuser therefore runs only if loading
        ' has finished by the time the count is exactly 3.
        If loadinTimer.Enabled = True Then Exit Sub
        Dim atimer As String = txtTime.Text
        Dim bTimer As Integer = atimer
        If bTimer = 3 Then
            checkforuser()
        End If
        ' Once registered, the timer stops at 15 seconds. Without registration it keeps counting.
        If bTimer >= 15 And paidbox.CheckState = CheckState.Checked Then
            Timer1.Stop()
            Timer1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Reads the user id from HKCU and turns it into a file name ("&lt;id&gt;.txt") in localregval.
    ''' remotelookup and compareips both use that name.
    ''' </summary>
    Public Sub checkforuser()
        Dim registreky As Microsoft.Win32.RegistryKey
        registreky = My.Computer.Registry.CurrentUser
        'reads the local value and it's associated value
        registreky = registreky.OpenSubKey("SOFTWARE\\Resume Filter\\User Name", False)
        If registreky Is Nothing Then Exit Sub
        ' GetValue returns the default 0 when the value is missing, so the string "0" below means
        ' "no user stored".
        Dim strt As String = registreky.GetValue("user", 0).ToString
        registreky.Close()
        Dim idname As String = strt.ToString & ".txt"
        localregval.Text = ""
        localregval.Text = idname
        ' The file name is set before these exits, so localregval still holds ".txt" or "0.txt"
        ' when no real id exists.
        If strt = "" Then Exit Sub
        If strt = "0" Then Exit Sub
        remotelookup()

    End Sub
    ''' <summary>
    ''' Downloads the user's file from the server, using the name in localregval, into a fixed local
    ''' folder, then goes on to the address check. Any error in the download jumps to contin.
    ''' </summary>
    Public Sub remotelookup()
        'make 'Resume Filter' folder in Program Files if not present.
        If System.IO.Directory.Exists("C:\Program Files\Resume Filter") = False Then
            System.IO.Directory.CreateDirectory("C:\Program Files\Resume Filter")
        End If
        Dim sUrlToReadFileFrom As String = "http://www.dravotor.com/".ToString
        Dim sFilePathToWriteFileTo As String
        Dim myStringWebResource As String
        Dim iniName As String

        ' Every runtime error from here on goes to contin, including a failed request, a missing
        ' file or a failed local write.
        On Error GoTo contin
        myStringWebResource = localregval.Text.ToString
        Dim fileName As String = myStringWebResource.ToString
        iniName = sUrlToReadFileFrom.ToString & fileName.ToString
        Dim stemp As String = "C:\Program Files\Resume Filter\" & fileName.ToString
        Dim htmlreader As System.Net.HttpWebRequest = DirectCast(System.Net.HttpWebRequest.Create(iniName), System.Net.HttpWebRequest)
        Dim htmlstreem As System.Net.HttpWebResponse = DirectCast(htmlreader.GetResponse(), System.Net.HttpWebResponse)
        Dim socketStr As System.IO.Stream
        socketStr = htmlstreem.GetResponseStream()
        ' The array is declared with upper bound 100000, so it holds 100001 bytes. That is the
        ' most that is read; totlrd is the space still free and reDat is the count read so far.
        Dim rdBufer(100000) As Byte
        Dim totlrd As Int32 = rdBufer.Length
        Dim reDat As Int32 = 0


        '// Read the file from the server
        Do While (totlrd > 0)
            ' Each Read fills from offset reDat. A return of 0 means the server has closed the
            ' stream.
            Dim nowRd As Integer = socketStr.Read(rdBufer, reDat, totlrd)

            If nowRd = 0 Then Exit Do
            reDat += nowRd
            totlrd -= nowRd
        Loop


        ' Writes only the reDat bytes that were received.
        Dim htmlDest As New System.IO.FileStream(stemp.ToString, IO.FileMode.OpenOrCreate, IO.FileAccess.Write)
        htmlDest.Write(rdBufer, 0, reDat)
        socketStr.Close()
        htmlDest.Close()
        ' Runs only after a successful download, so compareips has a local file to read.
        getipaddress()
        Exit Sub

contin:
        ' Clears the error so that later code is not affected by this failure.
        Err.Clear()
        sUrlToReadFileFrom = "http://www.dravotor.com/ResumeFilter.html"
        Dim mesg As String = "Are you sure you want to continue unregistered?" & Chr(13) _
          & "Continueing unregistered will drastically reduce" & Chr(13) _
          & "this program functionality running in demo mode."
        Dim Ttle As String = "Continue Unregistered?"
        Dim stlye As MsgBoxStyle = MsgBoxStyle.YesNo
        Dim res As MsgBoxResult = MsgBox(mesg, stlye, Ttle)
        ' Both answers open the same registration page.
        If res = MsgBoxResult.Yes Then

            Shell("C:\Program Files\Internet Explorer\iexplore.exe " & sUrlToReadFileFrom, 1)
        End If
        If res = MsgBoxResult.No Then
            Shell("C:\Program Files\Internet Explorer\iexplore.exe " & sUrlToReadFileFrom, 1)
        End If
    End Sub
    ''' <summary>
    ''' Compares the current public address with the lines of the downloaded file. A match sets
    ''' paidbox; if no line matches, the user's Windows session is logged off with "shutdown -l -t
    ''' 00".
    ''' </summary>
    Public Sub compareips()
        Dim sr As System.IO.StreamReader

        sr = New System.IO.StreamReader("C:\Program Files\Resume Filter\" & localregval.Text.ToString)
        Dim a As String = ipaddrssTextBox.Text
        a = Replace(a, ".", "")
        Dim ip1 As Long = a
        Dim line As String
        Do Until sr.EndOfStream
            line = sr.ReadLine
            line = Replace(line, ".", "")
            Dim ip2 As Long = line
            If ip2 = ip1 Then
                paidbox.CheckState = CheckState.Checked
                sr.Close()
                Exit Sub
            End If
            line = sr.ReadLine
        Loop
        sr.Close()
        Process.Start("shutdown", "-l -t 00")
    End Sub
    ''' <summary>
    ''' Fetches the public address through the system proxy with default credentials, strips the
    ''' page's markup, and passes the result to compareips through ipaddrssTextBox.
    ''' </summary>
    Public Sub getipaddress()
        Dim newwebreader As New Net.WebClient
        newwebreader.Headers.Add("user-agent", "Mozilla/4.0 (compatible; MSIE 6.0; Windows NT 5.2; .NET CLR1.0.3705;)")
        Dim Url As New Uri("http://checkip.dyndns.org/")
        Dim strmrdr As System.IO.Stream
        Dim webproxy As System.Net.IWebProxy = Net.WebRequest.GetSystemWebProxy
        webproxy.Credentials = System.Net.CredentialCache.DefaultNetworkCredentials

        newwebreader.Proxy = webproxy

        Try
            ' If the fetch fails, the error message is shown and compareips is not reached, so
            ' paidbox stays as it was.
            strmrdr = newwebreader.OpenRead(Url)
        Catch ex As Exception
            MsgBox("open url " & ex.Message)
            Exit Sub
        End Try

        Dim dataRdr As New System.IO.StreamReader(strmrdr)
        Dim strng As String = dataRdr.ReadToEnd()
        strmrdr.Close()
        dataRdr.Close()
        ' The page wraps the address in fixed HTML and a label. Removing both leaves only the
        ' address text, which may keep a leading space.
        Dim ipaddres As String = strng.Replace("<html><head><title>Current IP Check</title></head><body>", "").Replace("</body></html>", "").ToString
        ipaddres = ipaddres.Replace("Current IP Address:", "")
        ipaddrssTextBox.Text = ipaddres
        compareips()

    End Sub
    Private Sub OrderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrderToolStripMenuItem.Click
        Dim sUrlToReadFileFrom As String = "http://www.dravotor.com/ResumeFilter.html"
        Shell("C:\Program Files\Internet Explorer\iexplore.exe " & sUrlToReadFileFrom, 1)
    End Sub

    Private Sub UnlockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnlockToolStripMenuItem.Click
        Dim unlfrm As unlock
        unlfrm = New unlock
        unlfrm.Show()
    End Sub

    Private Sub ClearResultsToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearResultsToolStripMenuItem.Click
        ListBox1.Items.Clear()
    End Sub

    Private Sub PrintListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintListToolStripMenuItem.Click

        ' Printing is refused while unregistered, and the order page is opened instead.
        If paidbox.CheckState = CheckState.Unchecked Then
            MsgBox("You must register online to access this feature.")
            OrderToolStripMenuItem.PerformClick()
            Exit Sub
        End If
        RichTextBox1.Text = ""
        ' Builds one line per list entry. The same text is later drawn by
        ' PrintDocument1_PrintPage.
        For Each itm In ListBox1.Items
            RichTextBox1.Text = RichTextBox1.Text & itm & Chr(13)
        Next
        If RichTextBox1.TextLength = 0 Then
            MsgBox("Nothing to print.")
            Exit Sub
        End If
        ' A copy of the list is also written to Print.txt in the program folder. This file is
        ' overwritten on every print.
        Dim file As String = System.Windows.Forms.Application.StartupPath & "\Print.txt"
        Using outputFile As New System.IO.StreamWriter(file)
            For Each line In RichTextBox1.Lines
                outputFile.WriteLine(line)
            Next
        End Using
        System.Windows.Forms.Application.DoEvents()
        ' The dialog's printer settings apply to PrintDocument1 only when the user confirms.
        PrintDialog1.Document = PrintDocument1
        Dim dr As DialogResult = PrintDialog1.ShowDialog
        If dr = DialogResult.OK Then
            PrintDocument1.Print()
        End If

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The whole text is drawn inside the margin rectangle on a single page. HasMorePages is
        ' never set, so text that does not fit is not printed.
        e.Graphics.DrawString(RichTextBox1.Text, RichTextBox1.Font, Brushes.Black, e.MarginBounds)
    End Sub

    ''' <summary>
    ''' Counts loading seconds in lodetxt in the same way Timer1_Tick counts in txtTime.
    ''' </summary>
    Private Sub loadinTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loadinTimer.Tick
        Dim atimer As String = lodetxt.Text
        Dim btimer As Integer = atimer
        Dim stimer As Integer = btimer + 1
        lodetxt.Text = stimer
    End Sub

    Private Sub lodetxt_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lodetxt.TextChanged
        Dim atimer As String = lodetxt.Text
        Dim bTimer As Integer = atimer
        ' At 2 the counter resets to "0" and loadinTimer stops. The reset raises this handler
        ' again, but 0 matches nothing, which ends the recursion. Stopping loadinTimer lets
        ' txtTime_TextChanged act.
        If bTimer = 2 Then
            lodetxt.Text = "0".ToString
            loadinTimer.Stop()
            loadinTimer.Enabled = False
        End If
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        Dim helpfrm As zhelp
        helpfrm = New zhelp
        helpfrm.Show()

    End Sub

    ''' <summary>
    ''' Removes only the entry from the list; the file on disk is untouched.
    ''' </summary>
    Private Sub DeleteSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteSelectedToolStripMenuItem.Click
        If ListBox1.SelectedIndex = -1 Then
            MsgBox("No entry selected")
            Exit Sub
        End If
        Dim selndx As Integer = ListBox1.SelectedIndex
        ListBox1.Items.RemoveAt(selndx)
    End Sub

    Private Sub PrntLstToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrntLstToolStripMenuItem1.Click
        PrintListToolStripMenuItem.PerformClick()

    End Sub

    ''' <summary>
    ''' The same guard is repeated here so the message appears even before ViewResume's own check.
    ''' </summary>
    Private Sub ViewSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewSelectedToolStripMenuItem.Click
        If ListBox1.SelectedIndex = -1 Then
            MsgBox("No entry selected")
            Exit Sub
        End If
        ViewResumeToolStripMenuItem.PerformClick()
    End Sub

    Private Sub SttngsMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SttngsMenuItem.Click
        Dim sttngfrm As Preferences
        sttngfrm = New Preferences
        sttngfrm.Show()
        ' Set after Show, so the Preferences form's load code cannot overwrite the current folder.
        If TextBox1.Text.Length > 0 Then sttngfrm.defaultFolderBox.Text = TextBox1.Text
    End Sub
    Public Sub getbackcolor()
        Dim registreky As Microsoft.Win32.RegistryKey
        registreky = My.Computer.Registry.CurrentUser
        'reads the local value and it's associated value
        registreky = registreky.OpenSubKey("SOFTWARE\\Resume Filter\\List Backcolor\\", False)
        If registreky Is Nothing Then Exit Sub
        ' A missing value returns 0, so "0" and "" both leave the designer colour in place.
        Dim backcolr As String = registreky.GetValue("Backcolor", 0).ToString
        If backcolr = "" Then Exit Sub
        If backcolr = "0" Then Exit Sub
        ListBox1.BackColor = namedorargb(backcolr)
    End Sub
    Public Sub getforecolor()
        Dim registreky As Microsoft.Win32.RegistryKey
        registreky = My.Computer.Registry.CurrentUser
        'reads the local value and it's associated value
        registreky = registreky.OpenSubKey("SOFTWARE\\Resume Filter\\List Forecolor\\", False)
        If registreky Is Nothing Then Exit Sub
        Dim forecolr As String = registreky.GetValue("Forecolor", 0).ToString
        If forecolr = "" Then Exit Sub
        If forecolr = "0" Then Exit Sub
        ListBox1.ForeColor = namedorargb(forecolr)
    End Sub
    'Preferences saves Color.Name: a known colour name or, for an unnamed colour, ARGB in hex.
    Private Function namedorargb(ByVal clrname As String) As Color
        ' FromName gives an unknown colour, one whose IsKnownColor is False, for any string that
        ' is not a known colour name.
        Dim named As Color = Color.FromName(clrname)
        If named.IsKnownColor Then Return named
        ' Otherwise the text is read as hex ARGB. For example, "ff336699" exceeds Int32.MaxValue,
        ' so it is read as -13408615, and FromArgb then gives alpha 255, red 0x33, green 0x66 and
        ' blue 0x99.
        Return Color.FromArgb(Convert.ToInt32(clrname, 16))
    End Function
    ''' <summary>
    ''' Preloads the folder box from the saved preference, using the same missing-value rules as the
    ''' colour readers.
    ''' </summary>
    Public Sub getdefaultfolder()
        Dim registreky As Microsoft.Win32.RegistryKey
        registreky = My.Computer.Registry.CurrentUser
        'reads the local value and it's associated value
        registreky = registreky.OpenSubKey("SOFTWARE\\Resume Filter\\Default Folder\\", False)
        If registreky Is Nothing Then Exit Sub
        Dim dfolder As String = registreky.GetValue("Folder", 0).ToString
        If dfolder = "" Then Exit Sub
        If dfolder = "0" Then Exit Sub
        TextBox1.Text = dfolder.ToString
    End Sub

    Private Sub lstclearMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstclearMenuItem.Click
        ' Routes through the menu item so that its handler, ClearResultsToolStripMenuItem_Click_1,
        ' does the clearing.
        ClearResultsToolStripMenuItem.PerformClick()
    End Sub

    Private Sub CopyListItemsMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyListItemsMenuItem.Click
        If ListBox1.Items.Count = 0 Then
            MsgBox("Resume list is emnpty.")
            Exit Sub
        End If
        MsgBox("Please select destination for files.")
        Dim FolderBrowserDialog = New FolderBrowserDialog
        Dim dr As DialogResult = FolderBrowserDialog.ShowDialog()
        If dr = DialogResult.Cancel Then
            Exit Sub
        End If
        movlocBox.Text = FolderBrowserDialog.SelectedPath.ToString
        Dim F As String
        Dim folderslst As Array

        ' Only entries directly in the current folder are candidates. Listed paths from any other
        ' folder, such as those loaded from a search history, are not copied.
        folderslst = System.IO.Directory.GetFileSystemEntries(TextBox1.Text.ToString)
        For Each F In folderslst
            If ListBox1.Items.Contains(F) Then
                ' The file name is cut after the last separator. For "C:\cv\a.txt", the length is
                ' 11 and the separator is at position 6, so the last 11 - 6 = 5 characters give
                ' "a.txt".
                Dim intPosition As Integer = InStrRev(F, IO.Path.DirectorySeparatorChar)
                Dim intLen As Integer = Len(F)
                intLen = intLen - intPosition
                ' FileCopy does not overwrite an existing file, so a copy to a file of the same
                ' name raises an error.
                FileCopy(F, movlocBox.Text & IO.Path.DirectorySeparatorChar & Strings.Right(F, intLen))
            End If
        Next
    End Sub

    Private Sub ScanmultiplMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanmultiplMenuItem2.Click
        ' The registered branch has no further action here.
        If paidbox.CheckState = CheckState.Unchecked Then
            MsgBox("Please register to access the advanced feature!")
            Exit Sub
        End If
    End Sub

    Private Sub SavSrchToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavSrchToolStripMenuItem.Click

        ' Uses the default FleSave instance, so a minimized window is restored rather than opened
        ' a second time.
        If FleSave.WindowState = FormWindowState.Minimized Then
            FleSave.WindowState = FormWindowState.Normal
        Else
            ' The folder is created here before FleSave is shown.
            If System.IO.Directory.Exists("C:\Program Files\Ixravo Resume Filter") = False Then
                System.IO.Directory.CreateDirectory("C:\Program Files\Ixravo Resume Filter")
            End If
            Dim fsavefrm As FleSave
            fsavefrm = FleSave
            fsavefrm.Show()
        End If
    End Sub

    Private Sub SrchHstoryMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SrchHstoryMenuItem.Click
        ' Creates the saved-searches folder on first use so that the dialog can open in it.
        If System.IO.Directory.Exists("C:\Program Files\Ixravo Resume Filter\Searches\") = False Then
            System.IO.Directory.CreateDirectory("C:\Program Files\Ixravo Resume Filter\Searches\")
            System.Threading.Thread.Sleep(1000)
        End If
        Dim OpenFileDialog1 = New OpenFileDialog
        OpenFileDialog1.Title = "Open File Search Record"
        OpenFileDialog1.InitialDirectory = "C:\Program Files\Ixravo Resume Filter\Searches\"

        OpenFileDialog1.Filter = "Text files (*.txt)|*.txt"
        OpenFileDialog1.RestoreDirectory = True
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The current results are cleared only after a file is chosen, so a cancelled dialog keeps
        ' them. Each line of the file becomes one list entry.
        ListBox1.Items.Clear()
        Dim objrdr As System.IO.StreamReader
        objrdr = New System.IO.StreamReader(OpenFileDialog1.FileName)
        Do Until objrdr.EndOfStream = True
            ListBox1.Items.Add(objrdr.ReadLine)
        Loop
        objrdr.Close()

    End Sub

    ''' <summary>
    ''' RTBExtnded is cleared once, before the loop, so it ends holding the text of every file in
    ''' the folder joined together. cntfwndBox is reset for each file, and cntr is local to each
    ''' pass.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim afilesearch As Array
        Dim adir As String = TextBox1.Text.ToString
        afilesearch = System.IO.Directory.GetFiles(adir)
        RTBExtnded.Clear()
        For Each oneFile As String In afilesearch
            Dim cntr As Integer = 0
            cntfwndBox.Text = "0".ToString
            Dim objReader As New System.IO.StreamReader(oneFile)
            Do While objReader.EndOfStream = False
                Dim lne As String = objReader.ReadLine()
                RTBExtnded.Text = RTBExtnded.Text & lne & Chr(13)
            Loop
            objReader.Close()

        Next
    End Sub

End Class
