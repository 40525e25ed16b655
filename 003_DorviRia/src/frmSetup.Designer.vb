<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelFolder = New System.Windows.Forms.Label
        Me.TextBoxFolder = New System.Windows.Forms.TextBox
        Me.LabelKey = New System.Windows.Forms.Label
        Me.TextBoxKey = New System.Windows.Forms.TextBox
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = False
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Size = New System.Drawing.Size(376, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = ""
        Me.Label1.Name = "Label1"
        '
        'LabelFolder
        '
        Me.LabelFolder.AutoSize = True
        Me.LabelFolder.Location = New System.Drawing.Point(12, 55)
        Me.LabelFolder.Size = New System.Drawing.Size(60, 13)
        Me.LabelFolder.TabIndex = 1
        Me.LabelFolder.Text = "Folder for Data Files:"
        Me.LabelFolder.Name = "LabelFolder"
        '
        'TextBoxFolder
        '
        Me.TextBoxFolder.Location = New System.Drawing.Point(130, 52)
        Me.TextBoxFolder.Size = New System.Drawing.Size(258, 20)
        Me.TextBoxFolder.TabIndex = 2
        Me.TextBoxFolder.Name = "TextBoxFolder"
        '
        'LabelKey
        '
        Me.LabelKey.AutoSize = True
        Me.LabelKey.Location = New System.Drawing.Point(12, 55)
        Me.LabelKey.Size = New System.Drawing.Size(60, 13)
        Me.LabelKey.TabIndex = 3
        Me.LabelKey.Text = "Activation Key:"
        Me.LabelKey.Name = "LabelKey"
        '
        'TextBoxKey
        '
        Me.TextBoxKey.Location = New System.Drawing.Point(130, 52)
        Me.TextBoxKey.Size = New System.Drawing.Size(120, 20)
        Me.TextBoxKey.TabIndex = 4
        Me.TextBoxKey.MaxLength = 10
        Me.TextBoxKey.Name = "TextBoxKey"
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(254, 110)
        Me.ButtonOK.Size = New System.Drawing.Size(64, 28)
        Me.ButtonOK.TabIndex = 5
        Me.ButtonOK.Text = "&OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        Me.ButtonOK.Name = "ButtonOK"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(324, 110)
        Me.ButtonCancel.Size = New System.Drawing.Size(64, 28)
        Me.ButtonCancel.TabIndex = 6
        Me.ButtonCancel.Text = "&Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        Me.ButtonCancel.Name = "ButtonCancel"
        '
        'frmSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 150)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelFolder)
        Me.Controls.Add(Me.TextBoxFolder)
        Me.Controls.Add(Me.LabelKey)
        Me.Controls.Add(Me.TextBoxKey)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.AcceptButton = Me.ButtonOK
        Me.CancelButton = Me.ButtonCancel
        Me.Name = "frmSetup"
        Me.Text = "Setup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelFolder As System.Windows.Forms.Label
    Friend WithEvents TextBoxFolder As System.Windows.Forms.TextBox
    Friend WithEvents LabelKey As System.Windows.Forms.Label
    Friend WithEvents TextBoxKey As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
End Class
