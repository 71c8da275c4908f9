<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zhelp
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
        Me.helpBox = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'helpBox
        '
        Me.helpBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.helpBox.Multiline = True
        Me.helpBox.Name = "helpBox"
        Me.helpBox.ReadOnly = True
        Me.helpBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.helpBox.TabIndex = 0
        Me.helpBox.Text = "Folder > Choose Folder: pick the folder of resumes (text files) to scan. Folder > Exit closes the program." & _
            vbCrLf & vbCrLf & "Keyword Filter > Keywords: type up to five keywords. A file is listed when it holds any of them. " & _
            "Keyword Filter > Clear Keywords empties all five." & _
            vbCrLf & vbCrLf & "Start Scan > Start Scan: lists the files of the folder that hold a keyword. " & _
            "Advanced Scan is for registered users." & _
            vbCrLf & vbCrLf & "Results: Clear Results empties the list; Copy List Items copies the listed files to a folder you choose; " & _
            "Print List prints the list (registered users); Save Search As saves the list under a name; " & _
            "Search History loads a saved list back." & _
            vbCrLf & vbCrLf & "View > View Resume (Ctrl+V) opens the selected file." & _
            vbCrLf & vbCrLf & "Help: About, Help, Order (registration online), Settings (list colours and the default folder), " & _
            "Unlock (enter your registered user name)." & _
            vbCrLf & vbCrLf & "Right-click the list for Clear List, Delete Selected, Print List and View Selected."
        '
        'zhelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 330)
        Me.Controls.Add(Me.helpBox)
        Me.Name = "zhelp"
        Me.Text = "Help"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents helpBox As System.Windows.Forms.TextBox
End Class
