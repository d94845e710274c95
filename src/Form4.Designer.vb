<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkLabelWebsite = New System.Windows.Forms.LinkLabel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBoxTwitter = New System.Windows.Forms.PictureBox()
        Me.PictureBoxFacebook = New System.Windows.Forms.PictureBox()
        Me.PictureBoxLinkedin = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip5 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip6 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip7 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip4.SuspendLayout()
        CType(Me.PictureBoxTwitter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxFacebook, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLinkedin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip5.SuspendLayout()
        Me.ContextMenuStrip6.SuspendLayout()
        Me.ContextMenuStrip7.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 108)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 24)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Phone:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(21, 148)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 24)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Fax:"
        '
        'LinkLabelWebsite
        '
        Me.LinkLabelWebsite.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelWebsite.AutoSize = True
        Me.LinkLabelWebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelWebsite.Location = New System.Drawing.Point(81, 270)
        Me.LinkLabelWebsite.Name = "LinkLabelWebsite"
        Me.LinkLabelWebsite.Size = New System.Drawing.Size(163, 24)
        Me.LinkLabelWebsite.TabIndex = 4
        Me.LinkLabelWebsite.TabStop = True
        Me.LinkLabelWebsite.Text = "GP:50 WEBSITE"
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(93, 12)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(139, 73)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 4
        Me.PictureBox3.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(21, 188)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Toll Free:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ContextMenuStrip = Me.ContextMenuStrip4
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(169, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(134, 24)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "555-555-0100"
        '
        'ContextMenuStrip4
        '
        Me.ContextMenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem})
        Me.ContextMenuStrip4.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip4.Size = New System.Drawing.Size(111, 26)
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ContextMenuStrip = Me.ContextMenuStrip5
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(169, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 24)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "555-555-0101"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ContextMenuStrip = Me.ContextMenuStrip6
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(169, 188)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(134, 24)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "800-555-0102"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ContextMenuStrip = Me.ContextMenuStrip7
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(133, 228)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(170, 24)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "sales@dravetix.example"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(21, 228)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 24)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Email:"
        '
        'PictureBoxTwitter
        '
        Me.PictureBoxTwitter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxTwitter.Image = CType(resources.GetObject("PictureBoxTwitter.Image"), System.Drawing.Image)
        Me.PictureBoxTwitter.Location = New System.Drawing.Point(23, 318)
        Me.PictureBoxTwitter.Name = "PictureBoxTwitter"
        Me.PictureBoxTwitter.Size = New System.Drawing.Size(54, 41)
        Me.PictureBoxTwitter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxTwitter.TabIndex = 14
        Me.PictureBoxTwitter.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxTwitter, "Click for GP:50 twitter page")
        '
        'PictureBoxFacebook
        '
        Me.PictureBoxFacebook.BackColor = System.Drawing.Color.White
        Me.PictureBoxFacebook.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxFacebook.Image = CType(resources.GetObject("PictureBoxFacebook.Image"), System.Drawing.Image)
        Me.PictureBoxFacebook.Location = New System.Drawing.Point(133, 318)
        Me.PictureBoxFacebook.Name = "PictureBoxFacebook"
        Me.PictureBoxFacebook.Size = New System.Drawing.Size(54, 41)
        Me.PictureBoxFacebook.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxFacebook.TabIndex = 15
        Me.PictureBoxFacebook.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxFacebook, "Click for GP:50 facebook page")
        '
        'PictureBoxLinkedin
        '
        Me.PictureBoxLinkedin.BackColor = System.Drawing.Color.White
        Me.PictureBoxLinkedin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxLinkedin.Image = CType(resources.GetObject("PictureBoxLinkedin.Image"), System.Drawing.Image)
        Me.PictureBoxLinkedin.Location = New System.Drawing.Point(247, 318)
        Me.PictureBoxLinkedin.Name = "PictureBoxLinkedin"
        Me.PictureBoxLinkedin.Size = New System.Drawing.Size(54, 41)
        Me.PictureBoxLinkedin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxLinkedin.TabIndex = 16
        Me.PictureBoxLinkedin.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxLinkedin, "Click for GP:50 linked in page")
        '
        'ContextMenuStrip5
        '
        Me.ContextMenuStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem1})
        Me.ContextMenuStrip5.Name = "ContextMenuStrip5"
        Me.ContextMenuStrip5.Size = New System.Drawing.Size(111, 26)
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(110, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy"
        '
        'ContextMenuStrip6
        '
        Me.ContextMenuStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem2})
        Me.ContextMenuStrip6.Name = "ContextMenuStrip6"
        Me.ContextMenuStrip6.Size = New System.Drawing.Size(111, 26)
        '
        'CopyToolStripMenuItem2
        '
        Me.CopyToolStripMenuItem2.Name = "CopyToolStripMenuItem2"
        Me.CopyToolStripMenuItem2.Size = New System.Drawing.Size(110, 22)
        Me.CopyToolStripMenuItem2.Text = "Copy"
        '
        'ContextMenuStrip7
        '
        Me.ContextMenuStrip7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem3})
        Me.ContextMenuStrip7.Name = "ContextMenuStrip7"
        Me.ContextMenuStrip7.Size = New System.Drawing.Size(153, 48)
        '
        'CopyToolStripMenuItem3
        '
        Me.CopyToolStripMenuItem3.Name = "CopyToolStripMenuItem3"
        Me.CopyToolStripMenuItem3.Size = New System.Drawing.Size(152, 22)
        Me.CopyToolStripMenuItem3.Text = "Copy"
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(324, 373)
        Me.Controls.Add(Me.PictureBoxLinkedin)
        Me.Controls.Add(Me.PictureBoxFacebook)
        Me.Controls.Add(Me.PictureBoxTwitter)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.LinkLabelWebsite)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GP:50 Information"
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip4.ResumeLayout(False)
        CType(Me.PictureBoxTwitter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxFacebook, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLinkedin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip5.ResumeLayout(False)
        Me.ContextMenuStrip6.ResumeLayout(False)
        Me.ContextMenuStrip7.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabelWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxTwitter As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFacebook As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxLinkedin As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuStrip4 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip5 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip6 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip7 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem

End Class
