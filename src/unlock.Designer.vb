<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class unlock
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
        Me.usrnameBox = New System.Windows.Forms.TextBox
        Me.unlkButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'usrnameBox
        '
        Me.usrnameBox.Location = New System.Drawing.Point(12, 12)
        Me.usrnameBox.Name = "usrnameBox"
        Me.usrnameBox.Size = New System.Drawing.Size(230, 20)
        Me.usrnameBox.TabIndex = 0
        '
        'unlkButton
        '
        Me.unlkButton.Location = New System.Drawing.Point(167, 38)
        Me.unlkButton.Name = "unlkButton"
        Me.unlkButton.Size = New System.Drawing.Size(75, 22)
        Me.unlkButton.TabIndex = 1
        Me.unlkButton.Text = "Unlock"
        Me.unlkButton.UseVisualStyleBackColor = True
        '
        'unlock
        '
        Me.AcceptButton = Me.unlkButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(254, 72)
        Me.Controls.Add(Me.unlkButton)
        Me.Controls.Add(Me.usrnameBox)
        Me.Name = "unlock"
        Me.Text = "Registered User Name"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents usrnameBox As System.Windows.Forms.TextBox
    Friend WithEvents unlkButton As System.Windows.Forms.Button
End Class
