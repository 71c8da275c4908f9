<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.StartScanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChooseFolderMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearKeywordsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrstKeyMenuItem = New System.Windows.Forms.ToolStripTextBox()
        Me.ScndKeyMenuItem = New System.Windows.Forms.ToolStripTextBox()
        Me.ThrdToolStripMenuItem = New System.Windows.Forms.ToolStripTextBox()
        Me.FrthToolStripMenuItem = New System.Windows.Forms.ToolStripTextBox()
        Me.FthToolStripMenuItem = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScanmultiplMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartScanToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrntlstMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearResultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyListItemsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavSrchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SrchHstoryMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VueResumMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewResumeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SttngsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnlockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.RTBExtnded = New rtb_hyperlinks.RichTextBoxLinks.RichTextBoxEx()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.loadinTimer = New System.Windows.Forms.Timer(Me.components)
        Me.txtTime = New System.Windows.Forms.TextBox()
        Me.paidbox = New System.Windows.Forms.CheckBox()
        Me.ipaddrssTextBox = New System.Windows.Forms.TextBox()
        Me.localregval = New System.Windows.Forms.TextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.lstclearMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteSelectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrntLstToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewSelectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lodetxt = New System.Windows.Forms.TextBox()
        Me.movlocBox = New System.Windows.Forms.TextBox()
        Me.mnucntBox = New System.Windows.Forms.TextBox()
        Me.cntfwndBox = New System.Windows.Forms.TextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartScanToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.ToolStripMenuItem1, Me.PrntlstMenuItem, Me.VueResumMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1192, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'StartScanToolStripMenuItem
        '
        Me.StartScanToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChooseFolderMenuItem, Me.ExitToolStripMenuItem})
        Me.StartScanToolStripMenuItem.Name = "StartScanToolStripMenuItem"
        Me.StartScanToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.StartScanToolStripMenuItem.Text = "Folder"
        '
        'ChooseFolderMenuItem
        '
        Me.ChooseFolderMenuItem.Name = "ChooseFolderMenuItem"
        Me.ChooseFolderMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ChooseFolderMenuItem.Text = "Choose Folder"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClearKeywordsMenuItem, Me.KeesMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(94, 20)
        Me.SettingsToolStripMenuItem.Text = "Keyword Filter"
        '
        'ClearKeywordsMenuItem
        '
        Me.ClearKeywordsMenuItem.Name = "ClearKeywordsMenuItem"
        Me.ClearKeywordsMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ClearKeywordsMenuItem.Text = "Clear Keywords"
        '
        'KeesMenuItem
        '
        Me.KeesMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FrstKeyMenuItem, Me.ScndKeyMenuItem, Me.ThrdToolStripMenuItem, Me.FrthToolStripMenuItem, Me.FthToolStripMenuItem})
        Me.KeesMenuItem.Name = "KeesMenuItem"
        Me.KeesMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.KeesMenuItem.Text = "Keywords"
        '
        'FrstKeyMenuItem
        '
        Me.FrstKeyMenuItem.Name = "FrstKeyMenuItem"
        Me.FrstKeyMenuItem.Size = New System.Drawing.Size(152, 23)
        Me.FrstKeyMenuItem.Text = "First"
        '
        'ScndKeyMenuItem
        '
        Me.ScndKeyMenuItem.Name = "ScndKeyMenuItem"
        Me.ScndKeyMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ScndKeyMenuItem.Text = "Second"
        '
        'ThrdToolStripMenuItem
        '
        Me.ThrdToolStripMenuItem.Name = "ThrdToolStripMenuItem"
        Me.ThrdToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ThrdToolStripMenuItem.Text = "Third"
        '
        'FrthToolStripMenuItem
        '
        Me.FrthToolStripMenuItem.Name = "FrthToolStripMenuItem"
        Me.FrthToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.FrthToolStripMenuItem.Text = "Fourth"
        '
        'FthToolStripMenuItem
        '
        Me.FthToolStripMenuItem.Name = "FthToolStripMenuItem"
        Me.FthToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.FthToolStripMenuItem.Text = "Fifth"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ScanmultiplMenuItem2, Me.StartScanToolStripMenuItem1})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(71, 20)
        Me.ToolStripMenuItem1.Text = "Start Scan"
        '
        'ScanmultiplMenuItem2
        '
        Me.ScanmultiplMenuItem2.Name = "ScanmultiplMenuItem2"
        Me.ScanmultiplMenuItem2.Size = New System.Drawing.Size(155, 22)
        Me.ScanmultiplMenuItem2.Text = "Advanced Scan"
        '
        'StartScanToolStripMenuItem1
        '
        Me.StartScanToolStripMenuItem1.Name = "StartScanToolStripMenuItem1"
        Me.StartScanToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.StartScanToolStripMenuItem1.Text = "Start Scan"
        '
        'PrntlstMenuItem
        '
        Me.PrntlstMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClearResultsToolStripMenuItem, Me.CopyListItemsMenuItem, Me.PrintListToolStripMenuItem, Me.SavSrchToolStripMenuItem, Me.SrchHstoryMenuItem})
        Me.PrntlstMenuItem.Name = "PrntlstMenuItem"
        Me.PrntlstMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.PrntlstMenuItem.Text = "Results"
        '
        'ClearResultsToolStripMenuItem
        '
        Me.ClearResultsToolStripMenuItem.Name = "ClearResultsToolStripMenuItem"
        Me.ClearResultsToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ClearResultsToolStripMenuItem.Text = "Clear Results"
        '
        'CopyListItemsMenuItem
        '
        Me.CopyListItemsMenuItem.Name = "CopyListItemsMenuItem"
        Me.CopyListItemsMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.CopyListItemsMenuItem.Text = "Copy List Items"
        '
        'PrintListToolStripMenuItem
        '
        Me.PrintListToolStripMenuItem.Name = "PrintListToolStripMenuItem"
        Me.PrintListToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.PrintListToolStripMenuItem.Text = "Print List"
        '
        'SavSrchToolStripMenuItem
        '
        Me.SavSrchToolStripMenuItem.Name = "SavSrchToolStripMenuItem"
        Me.SavSrchToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.SavSrchToolStripMenuItem.Text = "Save Search As"
        '
        'SrchHstoryMenuItem
        '
        Me.SrchHstoryMenuItem.Name = "SrchHstoryMenuItem"
        Me.SrchHstoryMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.SrchHstoryMenuItem.Text = "Search History"
        '
        'VueResumMenuItem
        '
        Me.VueResumMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewResumeToolStripMenuItem})
        Me.VueResumMenuItem.Name = "VueResumMenuItem"
        Me.VueResumMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.VueResumMenuItem.Text = "View"
        '
        'ViewResumeToolStripMenuItem
        '
        Me.ViewResumeToolStripMenuItem.Name = "ViewResumeToolStripMenuItem"
        Me.ViewResumeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.ViewResumeToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ViewResumeToolStripMenuItem.Text = "View Resume"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.HelpToolStripMenuItem1, Me.OrderToolStripMenuItem, Me.SttngsMenuItem, Me.UnlockToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(116, 22)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'OrderToolStripMenuItem
        '
        Me.OrderToolStripMenuItem.Name = "OrderToolStripMenuItem"
        Me.OrderToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.OrderToolStripMenuItem.Text = "Order"
        '
        'SttngsMenuItem
        '
        Me.SttngsMenuItem.Name = "SttngsMenuItem"
        Me.SttngsMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.SttngsMenuItem.Text = "Settings"
        '
        'UnlockToolStripMenuItem
        '
        Me.UnlockToolStripMenuItem.Name = "UnlockToolStripMenuItem"
        Me.UnlockToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.UnlockToolStripMenuItem.Text = "Unlock"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBox1.Location = New System.Drawing.Point(391, 2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(382, 20)
        Me.TextBox1.TabIndex = 2
        '
        'RTBExtnded
        '
        Me.RTBExtnded.Location = New System.Drawing.Point(86, 100)
        Me.RTBExtnded.Name = "RTBExtnded"
        Me.RTBExtnded.Size = New System.Drawing.Size(1064, 198)
        Me.RTBExtnded.TabIndex = 5
        Me.RTBExtnded.Text = ""
        Me.RTBExtnded.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'loadinTimer
        '
        Me.loadinTimer.Enabled = True
        Me.loadinTimer.Interval = 1000
        '
        'txtTime
        '
        Me.txtTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTime.Location = New System.Drawing.Point(907, -2)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Size = New System.Drawing.Size(25, 20)
        Me.txtTime.TabIndex = 150
        Me.txtTime.Text = "0"
        Me.txtTime.Visible = False
        '
        'paidbox
        '
        Me.paidbox.AutoSize = True
        Me.paidbox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.paidbox.Location = New System.Drawing.Point(855, 4)
        Me.paidbox.Name = "paidbox"
        Me.paidbox.Size = New System.Drawing.Size(46, 17)
        Me.paidbox.TabIndex = 151
        Me.paidbox.Text = "paid"
        Me.paidbox.UseVisualStyleBackColor = True
        Me.paidbox.Visible = False
        '
        'ipaddrssTextBox
        '
        Me.ipaddrssTextBox.Location = New System.Drawing.Point(157, 450)
        Me.ipaddrssTextBox.Name = "ipaddrssTextBox"
        Me.ipaddrssTextBox.Size = New System.Drawing.Size(192, 20)
        Me.ipaddrssTextBox.TabIndex = 157
        Me.ipaddrssTextBox.Visible = False
        '
        'localregval
        '
        Me.localregval.Location = New System.Drawing.Point(641, 437)
        Me.localregval.Name = "localregval"
        Me.localregval.Size = New System.Drawing.Size(85, 20)
        Me.localregval.TabIndex = 156
        Me.localregval.Visible = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.RichTextBox1.Location = New System.Drawing.Point(367, 304)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(491, 143)
        Me.RichTextBox1.TabIndex = 158
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ListBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.SteelBlue
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(0, 24)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(1192, 368)
        Me.ListBox1.TabIndex = 1
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lstclearMenuItem, Me.DeleteSelectedToolStripMenuItem, Me.PrntLstToolStripMenuItem1, Me.ViewSelectedToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(155, 92)
        '
        'lstclearMenuItem
        '
        Me.lstclearMenuItem.Name = "lstclearMenuItem"
        Me.lstclearMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.lstclearMenuItem.Text = "Clear List"
        '
        'DeleteSelectedToolStripMenuItem
        '
        Me.DeleteSelectedToolStripMenuItem.Name = "DeleteSelectedToolStripMenuItem"
        Me.DeleteSelectedToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.DeleteSelectedToolStripMenuItem.Text = "Delete Selected"
        '
        'PrntLstToolStripMenuItem1
        '
        Me.PrntLstToolStripMenuItem1.Name = "PrntLstToolStripMenuItem1"
        Me.PrntLstToolStripMenuItem1.Size = New System.Drawing.Size(154, 22)
        Me.PrntLstToolStripMenuItem1.Text = "Print List"
        '
        'ViewSelectedToolStripMenuItem
        '
        Me.ViewSelectedToolStripMenuItem.Name = "ViewSelectedToolStripMenuItem"
        Me.ViewSelectedToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.ViewSelectedToolStripMenuItem.Text = "View Selected"
        '
        'lodetxt
        '
        Me.lodetxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lodetxt.Location = New System.Drawing.Point(147, 304)
        Me.lodetxt.Name = "lodetxt"
        Me.lodetxt.Size = New System.Drawing.Size(25, 20)
        Me.lodetxt.TabIndex = 159
        Me.lodetxt.Text = "0"
        Me.lodetxt.Visible = False
        '
        'movlocBox
        '
        Me.movlocBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.movlocBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.movlocBox.Location = New System.Drawing.Point(391, 51)
        Me.movlocBox.Name = "movlocBox"
        Me.movlocBox.Size = New System.Drawing.Size(382, 20)
        Me.movlocBox.TabIndex = 160
        Me.movlocBox.Visible = False
        '
        'mnucntBox
        '
        Me.mnucntBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.mnucntBox.Location = New System.Drawing.Point(265, 51)
        Me.mnucntBox.Name = "mnucntBox"
        Me.mnucntBox.Size = New System.Drawing.Size(25, 20)
        Me.mnucntBox.TabIndex = 161
        Me.mnucntBox.Text = "0"
        Me.mnucntBox.Visible = False
        '
        'cntfwndBox
        '
        Me.cntfwndBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cntfwndBox.Location = New System.Drawing.Point(311, 51)
        Me.cntfwndBox.Name = "cntfwndBox"
        Me.cntfwndBox.Size = New System.Drawing.Size(25, 20)
        Me.cntfwndBox.TabIndex = 162
        Me.cntfwndBox.Text = "0"
        Me.cntfwndBox.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1192, 547)
        Me.Controls.Add(Me.cntfwndBox)
        Me.Controls.Add(Me.mnucntBox)
        Me.Controls.Add(Me.movlocBox)
        Me.Controls.Add(Me.lodetxt)
        Me.Controls.Add(Me.ipaddrssTextBox)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.localregval)
        Me.Controls.Add(Me.txtTime)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.paidbox)
        Me.Controls.Add(Me.RTBExtnded)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Resume Filter"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents StartScanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KeesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrstKeyMenuItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ScndKeyMenuItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ThrdToolStripMenuItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ClearKeywordsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChooseFolderMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartScanToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RTBExtnded As rtb_hyperlinks.RichTextBoxLinks.RichTextBoxEx
    Friend WithEvents PrntlstMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearResultsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VueResumMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewResumeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnlockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents loadinTimer As System.Windows.Forms.Timer
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
    Friend WithEvents paidbox As System.Windows.Forms.CheckBox
    Friend WithEvents ipaddrssTextBox As System.Windows.Forms.TextBox
    Friend WithEvents localregval As System.Windows.Forms.TextBox
    Friend WithEvents PrintListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents lodetxt As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteSelectedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrntLstToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewSelectedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SttngsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lstclearMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyListItemsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents movlocBox As System.Windows.Forms.TextBox
    Friend WithEvents ScanmultiplMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrthToolStripMenuItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FthToolStripMenuItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents SavSrchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SrchHstoryMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnucntBox As System.Windows.Forms.TextBox
    Friend WithEvents cntfwndBox As System.Windows.Forms.TextBox

End Class
