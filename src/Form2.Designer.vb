<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.LabelAutoZero = New System.Windows.Forms.Label()
        Me.ZeroBox = New System.Windows.Forms.RichTextBox()
        Me.ButtonSendZero = New System.Windows.Forms.Button()
        Me.LabelAZ = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelAutoZero
        '
        Me.LabelAutoZero.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelAutoZero.AutoSize = True
        Me.LabelAutoZero.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAutoZero.Location = New System.Drawing.Point(64, 201)
        Me.LabelAutoZero.Name = "LabelAutoZero"
        Me.LabelAutoZero.Size = New System.Drawing.Size(199, 26)
        Me.LabelAutoZero.TabIndex = 3
        Me.LabelAutoZero.Text = "New Zero Reading:"
        '
        'ZeroBox
        '
        Me.ZeroBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZeroBox.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ZeroBox.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ZeroBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZeroBox.Location = New System.Drawing.Point(32, 255)
        Me.ZeroBox.Multiline = False
        Me.ZeroBox.Name = "ZeroBox"
        Me.ZeroBox.Size = New System.Drawing.Size(258, 67)
        Me.ZeroBox.TabIndex = 1
        Me.ZeroBox.Text = ""
        Me.ZeroBox.WordWrap = False
        Me.ZeroBox.ZoomFactor = 2.0!
        '
        'ButtonSendZero
        '
        Me.ButtonSendZero.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSendZero.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonSendZero.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.ButtonSendZero.FlatAppearance.BorderSize = 2
        Me.ButtonSendZero.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGray
        Me.ButtonSendZero.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.ButtonSendZero.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSendZero.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSendZero.ForeColor = System.Drawing.Color.Black
        Me.ButtonSendZero.Location = New System.Drawing.Point(32, 106)
        Me.ButtonSendZero.Name = "ButtonSendZero"
        Me.ButtonSendZero.Size = New System.Drawing.Size(258, 56)
        Me.ButtonSendZero.TabIndex = 0
        Me.ButtonSendZero.Text = "Zero"
        Me.ToolTip1.SetToolTip(Me.ButtonSendZero, "Press the button to re-zero the UUT")
        Me.ButtonSendZero.UseVisualStyleBackColor = False
        '
        'LabelAZ
        '
        Me.LabelAZ.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelAZ.AutoSize = True
        Me.LabelAZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAZ.Location = New System.Drawing.Point(27, 42)
        Me.LabelAZ.Name = "LabelAZ"
        Me.LabelAZ.Size = New System.Drawing.Size(266, 26)
        Me.LabelAZ.TabIndex = 2
        Me.LabelAZ.Text = "Press button for Auto Zero"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectAllToolStripMenuItem, Me.CopyToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(153, 70)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(320, 369)
        Me.Controls.Add(Me.LabelAZ)
        Me.Controls.Add(Me.ButtonSendZero)
        Me.Controls.Add(Me.ZeroBox)
        Me.Controls.Add(Me.LabelAutoZero)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GP:50 Digi-Auto Zero"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelAutoZero As System.Windows.Forms.Label
    Friend WithEvents ZeroBox As System.Windows.Forms.RichTextBox
    Friend WithEvents ButtonSendZero As System.Windows.Forms.Button
    Friend WithEvents LabelAZ As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
