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
        Me.LabelPort = New System.Windows.Forms.Label()
        Me.ComboBoxPort = New System.Windows.Forms.ComboBox()
        Me.LabelBaud = New System.Windows.Forms.Label()
        Me.ComboBoxBaud = New System.Windows.Forms.ComboBox()
        Me.ButtonAutoZero = New System.Windows.Forms.Button()
        Me.ButtonCharting = New System.Windows.Forms.Button()
        Me.ButtonInformation = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelPort
        '
        Me.LabelPort.AutoSize = True
        Me.LabelPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPort.Location = New System.Drawing.Point(20, 20)
        Me.LabelPort.Name = "LabelPort"
        Me.LabelPort.Size = New System.Drawing.Size(38, 17)
        Me.LabelPort.TabIndex = 5
        Me.LabelPort.Text = "Port:"
        '
        'ComboBoxPort
        '
        Me.ComboBoxPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPort.Location = New System.Drawing.Point(110, 17)
        Me.ComboBoxPort.Name = "ComboBoxPort"
        Me.ComboBoxPort.Size = New System.Drawing.Size(190, 24)
        Me.ComboBoxPort.TabIndex = 0
        '
        'LabelBaud
        '
        Me.LabelBaud.AutoSize = True
        Me.LabelBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBaud.Location = New System.Drawing.Point(20, 60)
        Me.LabelBaud.Name = "LabelBaud"
        Me.LabelBaud.Size = New System.Drawing.Size(75, 17)
        Me.LabelBaud.TabIndex = 6
        Me.LabelBaud.Text = "Baud Rate:"
        '
        'ComboBoxBaud
        '
        Me.ComboBoxBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBaud.Items.AddRange(New Object() {"1200", "2400", "4800", "9600", "19200", "38400", "57600", "115200"})
        Me.ComboBoxBaud.Location = New System.Drawing.Point(110, 57)
        Me.ComboBoxBaud.Name = "ComboBoxBaud"
        Me.ComboBoxBaud.Size = New System.Drawing.Size(190, 24)
        Me.ComboBoxBaud.TabIndex = 1
        Me.ComboBoxBaud.Text = "9600"
        '
        'ButtonAutoZero
        '
        Me.ButtonAutoZero.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAutoZero.Location = New System.Drawing.Point(20, 100)
        Me.ButtonAutoZero.Name = "ButtonAutoZero"
        Me.ButtonAutoZero.Size = New System.Drawing.Size(280, 30)
        Me.ButtonAutoZero.TabIndex = 2
        Me.ButtonAutoZero.Text = "Auto Zero"
        Me.ButtonAutoZero.UseVisualStyleBackColor = True
        '
        'ButtonCharting
        '
        Me.ButtonCharting.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCharting.Location = New System.Drawing.Point(20, 140)
        Me.ButtonCharting.Name = "ButtonCharting"
        Me.ButtonCharting.Size = New System.Drawing.Size(280, 30)
        Me.ButtonCharting.TabIndex = 3
        Me.ButtonCharting.Text = "Digital Charting"
        Me.ButtonCharting.UseVisualStyleBackColor = True
        '
        'ButtonInformation
        '
        Me.ButtonInformation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInformation.Location = New System.Drawing.Point(20, 180)
        Me.ButtonInformation.Name = "ButtonInformation"
        Me.ButtonInformation.Size = New System.Drawing.Size(280, 30)
        Me.ButtonInformation.TabIndex = 4
        Me.ButtonInformation.Text = "Information"
        Me.ButtonInformation.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(320, 230)
        Me.Controls.Add(Me.ButtonInformation)
        Me.Controls.Add(Me.ButtonCharting)
        Me.Controls.Add(Me.ButtonAutoZero)
        Me.Controls.Add(Me.ComboBoxBaud)
        Me.Controls.Add(Me.LabelBaud)
        Me.Controls.Add(Me.ComboBoxPort)
        Me.Controls.Add(Me.LabelPort)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GP:50"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelPort As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPort As System.Windows.Forms.ComboBox
    Friend WithEvents LabelBaud As System.Windows.Forms.Label
    Friend WithEvents ComboBoxBaud As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonAutoZero As System.Windows.Forms.Button
    Friend WithEvents ButtonCharting As System.Windows.Forms.Button
    Friend WithEvents ButtonInformation As System.Windows.Forms.Button
End Class
