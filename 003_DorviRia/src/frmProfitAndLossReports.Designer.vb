<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProfitAndLossReports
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProfitAndLossReports))
        Me.ButtonDisplay = New System.Windows.Forms.Button
        Me.ButtonPrint = New System.Windows.Forms.Button
        Me.ButtonHelp = New System.Windows.Forms.Button
        Me.ButtonExit = New System.Windows.Forms.Button
        Me.ButtonReset = New System.Windows.Forms.Button
        Me.ButtonSelect = New System.Windows.Forms.Button
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonDisplay
        '
        Me.ButtonDisplay.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonDisplay.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDisplay.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDisplay.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDisplay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDisplay.Location = New System.Drawing.Point(222, 387)
        Me.ButtonDisplay.Name = "ButtonDisplay"
        Me.ButtonDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonDisplay.Size = New System.Drawing.Size(64, 28)
        Me.ButtonDisplay.TabIndex = 4
        Me.ButtonDisplay.Text = "Di&splay"
        Me.ButtonDisplay.UseVisualStyleBackColor = False
        '
        'ButtonPrint
        '
        Me.ButtonPrint.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonPrint.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonPrint.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPrint.Location = New System.Drawing.Point(292, 387)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonPrint.Size = New System.Drawing.Size(64, 28)
        Me.ButtonPrint.TabIndex = 5
        Me.ButtonPrint.Text = "&Print"
        Me.ButtonPrint.UseVisualStyleBackColor = False
        '
        'ButtonHelp
        '
        Me.ButtonHelp.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonHelp.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonHelp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonHelp.Location = New System.Drawing.Point(432, 387)
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.ButtonHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonHelp.Size = New System.Drawing.Size(64, 28)
        Me.ButtonHelp.TabIndex = 7
        Me.ButtonHelp.Text = "&Help"
        Me.ButtonHelp.UseVisualStyleBackColor = False
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonExit.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonExit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonExit.Location = New System.Drawing.Point(362, 387)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonExit.Size = New System.Drawing.Size(64, 28)
        Me.ButtonExit.TabIndex = 6
        Me.ButtonExit.Text = "E&xit"
        Me.ButtonExit.UseVisualStyleBackColor = False
        '
        'ButtonReset
        '
        Me.ButtonReset.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonReset.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonReset.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonReset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonReset.Location = New System.Drawing.Point(152, 387)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonReset.Size = New System.Drawing.Size(64, 28)
        Me.ButtonReset.TabIndex = 3
        Me.ButtonReset.Text = "Rese&t"
        Me.ButtonReset.UseVisualStyleBackColor = False
        '
        'ButtonSelect
        '
        Me.ButtonSelect.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonSelect.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSelect.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSelect.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSelect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSelect.Location = New System.Drawing.Point(82, 387)
        Me.ButtonSelect.Name = "ButtonSelect"
        Me.ButtonSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSelect.Size = New System.Drawing.Size(64, 28)
        Me.ButtonSelect.TabIndex = 2
        Me.ButtonSelect.Text = "S&elect"
        Me.ButtonSelect.UseVisualStyleBackColor = False
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ListBox1.Location = New System.Drawing.Point(24, 28)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ListBox1.Size = New System.Drawing.Size(507, 186)
        Me.ListBox1.TabIndex = 1
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(556, 369)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Reports"
        '
        'frmProfitAndLossReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 423)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonDisplay)
        Me.Controls.Add(Me.ButtonPrint)
        Me.Controls.Add(Me.ButtonHelp)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.ButtonSelect)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmProfitAndLossReports"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Profit and Loss Comparison"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents ButtonDisplay As System.Windows.Forms.Button
    Public WithEvents ButtonPrint As System.Windows.Forms.Button
    Public WithEvents ButtonHelp As System.Windows.Forms.Button
    Public WithEvents ButtonExit As System.Windows.Forms.Button
    Public WithEvents ButtonReset As System.Windows.Forms.Button
    Public WithEvents ButtonSelect As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
