<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUnicodeFinder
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUnicodeFinder))
        Me.txtUnicodeHexaDecimal = New System.Windows.Forms.TextBox
        Me.txtUnicodeDecimal = New System.Windows.Forms.TextBox
        Me.grpUnicodeDecimal = New System.Windows.Forms.GroupBox
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.grpUnicodeHexaDecimal = New System.Windows.Forms.GroupBox
        Me.txtSplitChar = New System.Windows.Forms.TextBox
        Me.grpSplitChar = New System.Windows.Forms.GroupBox
        Me.cmdClear = New System.Windows.Forms.Button
        Me.cmdFind = New System.Windows.Forms.Button
        Me.txtInput = New System.Windows.Forms.TextBox
        Me.fontSizeSource = New System.Windows.Forms.NumericUpDown
        Me.cboFontSource = New System.Windows.Forms.ComboBox
        Me.grpInput = New System.Windows.Forms.GroupBox
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.grpUnicodeDecimal.SuspendLayout()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        Me.grpUnicodeHexaDecimal.SuspendLayout()
        Me.grpSplitChar.SuspendLayout()
        CType(Me.fontSizeSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpInput.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtUnicodeHexaDecimal
        '
        Me.txtUnicodeHexaDecimal.BackColor = System.Drawing.SystemColors.Window
        Me.txtUnicodeHexaDecimal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtUnicodeHexaDecimal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.txtUnicodeHexaDecimal.Location = New System.Drawing.Point(3, 22)
        Me.txtUnicodeHexaDecimal.MaxLength = 300000000
        Me.txtUnicodeHexaDecimal.Multiline = True
        Me.txtUnicodeHexaDecimal.Name = "txtUnicodeHexaDecimal"
        Me.txtUnicodeHexaDecimal.ReadOnly = True
        Me.txtUnicodeHexaDecimal.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtUnicodeHexaDecimal.Size = New System.Drawing.Size(468, 82)
        Me.txtUnicodeHexaDecimal.TabIndex = 0
        '
        'txtUnicodeDecimal
        '
        Me.txtUnicodeDecimal.BackColor = System.Drawing.SystemColors.Window
        Me.txtUnicodeDecimal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtUnicodeDecimal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.txtUnicodeDecimal.Location = New System.Drawing.Point(3, 22)
        Me.txtUnicodeDecimal.MaxLength = 300000000
        Me.txtUnicodeDecimal.Multiline = True
        Me.txtUnicodeDecimal.Name = "txtUnicodeDecimal"
        Me.txtUnicodeDecimal.ReadOnly = True
        Me.txtUnicodeDecimal.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtUnicodeDecimal.Size = New System.Drawing.Size(468, 76)
        Me.txtUnicodeDecimal.TabIndex = 0
        '
        'grpUnicodeDecimal
        '
        Me.grpUnicodeDecimal.Controls.Add(Me.txtUnicodeDecimal)
        Me.grpUnicodeDecimal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpUnicodeDecimal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpUnicodeDecimal.Location = New System.Drawing.Point(0, 0)
        Me.grpUnicodeDecimal.Name = "grpUnicodeDecimal"
        Me.grpUnicodeDecimal.Size = New System.Drawing.Size(474, 101)
        Me.grpUnicodeDecimal.TabIndex = 3
        Me.grpUnicodeDecimal.TabStop = False
        Me.grpUnicodeDecimal.Text = "Unicode Split in Decimal Values"
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        Me.SplitContainer5.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.grpUnicodeDecimal)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.grpUnicodeHexaDecimal)
        Me.SplitContainer5.Size = New System.Drawing.Size(474, 212)
        Me.SplitContainer5.SplitterDistance = 101
        Me.SplitContainer5.TabIndex = 0
        '
        'grpUnicodeHexaDecimal
        '
        Me.grpUnicodeHexaDecimal.Controls.Add(Me.txtUnicodeHexaDecimal)
        Me.grpUnicodeHexaDecimal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpUnicodeHexaDecimal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpUnicodeHexaDecimal.Location = New System.Drawing.Point(0, 0)
        Me.grpUnicodeHexaDecimal.Name = "grpUnicodeHexaDecimal"
        Me.grpUnicodeHexaDecimal.Size = New System.Drawing.Size(474, 107)
        Me.grpUnicodeHexaDecimal.TabIndex = 4
        Me.grpUnicodeHexaDecimal.TabStop = False
        Me.grpUnicodeHexaDecimal.Text = "Unicode Split in Hexa-Decimal Values"
        '
        'txtSplitChar
        '
        Me.txtSplitChar.BackColor = System.Drawing.SystemColors.Window
        Me.txtSplitChar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSplitChar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.txtSplitChar.Location = New System.Drawing.Point(3, 22)
        Me.txtSplitChar.MaxLength = 300000000
        Me.txtSplitChar.Multiline = True
        Me.txtSplitChar.Name = "txtSplitChar"
        Me.txtSplitChar.ReadOnly = True
        Me.txtSplitChar.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtSplitChar.Size = New System.Drawing.Size(468, 77)
        Me.txtSplitChar.TabIndex = 0
        '
        'grpSplitChar
        '
        Me.grpSplitChar.Controls.Add(Me.txtSplitChar)
        Me.grpSplitChar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSplitChar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSplitChar.Location = New System.Drawing.Point(0, 0)
        Me.grpSplitChar.Name = "grpSplitChar"
        Me.grpSplitChar.Size = New System.Drawing.Size(474, 102)
        Me.grpSplitChar.TabIndex = 2
        Me.grpSplitChar.TabStop = False
        Me.grpSplitChar.Text = "Text Split by Code Points"
        '
        'cmdClear
        '
        Me.cmdClear.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdClear.Location = New System.Drawing.Point(0, 0)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(102, 52)
        Me.cmdClear.TabIndex = 1
        Me.cmdClear.Text = "&Clear"
        Me.cmdClear.UseVisualStyleBackColor = True
        '
        'cmdFind
        '
        Me.cmdFind.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdFind.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdFind.Location = New System.Drawing.Point(0, 0)
        Me.cmdFind.Name = "cmdFind"
        Me.cmdFind.Size = New System.Drawing.Size(102, 47)
        Me.cmdFind.TabIndex = 0
        Me.cmdFind.Text = "&Find"
        Me.cmdFind.UseVisualStyleBackColor = True
        '
        'txtInput
        '
        Me.txtInput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.txtInput.Location = New System.Drawing.Point(3, 22)
        Me.txtInput.MaxLength = 100000000
        Me.txtInput.Multiline = True
        Me.txtInput.Name = "txtInput"
        Me.txtInput.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtInput.Size = New System.Drawing.Size(362, 78)
        Me.txtInput.TabIndex = 54
        '
        'fontSizeSource
        '
        Me.fontSizeSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.fontSizeSource.Location = New System.Drawing.Point(333, 0)
        Me.fontSizeSource.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.fontSizeSource.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.fontSizeSource.Name = "fontSizeSource"
        Me.fontSizeSource.Size = New System.Drawing.Size(42, 21)
        Me.fontSizeSource.TabIndex = 53
        Me.fontSizeSource.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'cboFontSource
        '
        Me.cboFontSource.BackColor = System.Drawing.SystemColors.Window
        Me.cboFontSource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFontSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFontSource.FormattingEnabled = True
        Me.cboFontSource.Location = New System.Drawing.Point(95, 0)
        Me.cboFontSource.Name = "cboFontSource"
        Me.cboFontSource.Size = New System.Drawing.Size(237, 21)
        Me.cboFontSource.TabIndex = 52
        '
        'grpInput
        '
        Me.grpInput.Controls.Add(Me.txtInput)
        Me.grpInput.Controls.Add(Me.fontSizeSource)
        Me.grpInput.Controls.Add(Me.cboFontSource)
        Me.grpInput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpInput.Location = New System.Drawing.Point(0, 0)
        Me.grpInput.Name = "grpInput"
        Me.grpInput.Size = New System.Drawing.Size(368, 103)
        Me.grpInput.TabIndex = 1
        Me.grpInput.TabStop = False
        Me.grpInput.Text = "Input Text"
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer3.IsSplitterFixed = True
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.grpInput)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer3.Size = New System.Drawing.Size(474, 103)
        Me.SplitContainer3.SplitterDistance = 368
        Me.SplitContainer3.TabIndex = 0
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.IsSplitterFixed = True
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.cmdFind)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.cmdClear)
        Me.SplitContainer4.Size = New System.Drawing.Size(102, 103)
        Me.SplitContainer4.SplitterDistance = 47
        Me.SplitContainer4.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.grpSplitChar)
        Me.SplitContainer2.Size = New System.Drawing.Size(474, 209)
        Me.SplitContainer2.SplitterDistance = 103
        Me.SplitContainer2.TabIndex = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer5)
        Me.SplitContainer1.Size = New System.Drawing.Size(474, 425)
        Me.SplitContainer1.SplitterDistance = 209
        Me.SplitContainer1.TabIndex = 1
        '
        'frmUnicodeFinder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 425)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmUnicodeFinder"
        Me.Text = "Unicode Finder"
        Me.grpUnicodeDecimal.ResumeLayout(False)
        Me.grpUnicodeDecimal.PerformLayout()
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.ResumeLayout(False)
        Me.grpUnicodeHexaDecimal.ResumeLayout(False)
        Me.grpUnicodeHexaDecimal.PerformLayout()
        Me.grpSplitChar.ResumeLayout(False)
        Me.grpSplitChar.PerformLayout()
        CType(Me.fontSizeSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpInput.ResumeLayout(False)
        Me.grpInput.PerformLayout()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtUnicodeHexaDecimal As System.Windows.Forms.TextBox
    Friend WithEvents txtUnicodeDecimal As System.Windows.Forms.TextBox
    Friend WithEvents grpUnicodeDecimal As System.Windows.Forms.GroupBox
    Friend WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer
    Friend WithEvents grpUnicodeHexaDecimal As System.Windows.Forms.GroupBox
    Friend WithEvents txtSplitChar As System.Windows.Forms.TextBox
    Friend WithEvents grpSplitChar As System.Windows.Forms.GroupBox
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents cmdFind As System.Windows.Forms.Button
    Friend WithEvents txtInput As System.Windows.Forms.TextBox
    Friend WithEvents fontSizeSource As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboFontSource As System.Windows.Forms.ComboBox
    Friend WithEvents grpInput As System.Windows.Forms.GroupBox
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer

End Class
