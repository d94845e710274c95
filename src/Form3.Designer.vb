<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LabelChart = New System.Windows.Forms.Label()
        Me.ButtonChartExit = New System.Windows.Forms.Button()
        Me.RadioButtonPressure = New System.Windows.Forms.RadioButton()
        Me.RadioButtonTemp = New System.Windows.Forms.RadioButton()
        Me.LabelTimer = New System.Windows.Forms.Label()
        Me.NumericUpDownChart = New System.Windows.Forms.NumericUpDown()
        Me.ButtonStopChart = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Chart1
        '
        Me.Chart1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Chart1.BackColor = System.Drawing.Color.Gainsboro
        Me.Chart1.BorderlineColor = System.Drawing.Color.Firebrick
        Me.Chart1.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        Me.Chart1.BorderlineWidth = 2
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(34, 60)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Bright
        Series1.BorderWidth = 5
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(1005, 490)
        Me.Chart1.TabIndex = 7
        Me.Chart1.Text = "Chart1"
        Title1.Name = "Title1"
        Me.Chart1.Titles.Add(Title1)
        '
        'LabelChart
        '
        Me.LabelChart.AutoSize = True
        Me.LabelChart.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelChart.Location = New System.Drawing.Point(412, 14)
        Me.LabelChart.Name = "LabelChart"
        Me.LabelChart.Size = New System.Drawing.Size(249, 29)
        Me.LabelChart.TabIndex = 6
        Me.LabelChart.Text = "GP:50 Digital Charting"
        '
        'ButtonChartExit
        '
        Me.ButtonChartExit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonChartExit.Location = New System.Drawing.Point(990, 560)
        Me.ButtonChartExit.Name = "ButtonChartExit"
        Me.ButtonChartExit.Size = New System.Drawing.Size(75, 23)
        Me.ButtonChartExit.TabIndex = 4
        Me.ButtonChartExit.Text = "Exit"
        Me.ToolTip1.SetToolTip(Me.ButtonChartExit, "Press button to exit digital graphing and save data log file")
        Me.ButtonChartExit.UseVisualStyleBackColor = True
        '
        'RadioButtonPressure
        '
        Me.RadioButtonPressure.AutoSize = True
        Me.RadioButtonPressure.Checked = True
        Me.RadioButtonPressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonPressure.Location = New System.Drawing.Point(16, 18)
        Me.RadioButtonPressure.Name = "RadioButtonPressure"
        Me.RadioButtonPressure.Size = New System.Drawing.Size(127, 21)
        Me.RadioButtonPressure.TabIndex = 0
        Me.RadioButtonPressure.TabStop = True
        Me.RadioButtonPressure.Text = "Pressure Graph"
        Me.ToolTip1.SetToolTip(Me.RadioButtonPressure, "Selected for pressure readings")
        Me.RadioButtonPressure.UseVisualStyleBackColor = True
        '
        'RadioButtonTemp
        '
        Me.RadioButtonTemp.AutoSize = True
        Me.RadioButtonTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonTemp.Location = New System.Drawing.Point(155, 18)
        Me.RadioButtonTemp.Name = "RadioButtonTemp"
        Me.RadioButtonTemp.Size = New System.Drawing.Size(152, 21)
        Me.RadioButtonTemp.TabIndex = 1
        Me.RadioButtonTemp.Text = "Temperature Graph"
        Me.ToolTip1.SetToolTip(Me.RadioButtonTemp, "Selected for temperature readings")
        Me.RadioButtonTemp.UseVisualStyleBackColor = True
        '
        'LabelTimer
        '
        Me.LabelTimer.AutoSize = True
        Me.LabelTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimer.Location = New System.Drawing.Point(826, 20)
        Me.LabelTimer.Name = "LabelTimer"
        Me.LabelTimer.Size = New System.Drawing.Size(112, 17)
        Me.LabelTimer.TabIndex = 5
        Me.LabelTimer.Text = "Set Timer in mS:"
        '
        'NumericUpDownChart
        '
        Me.NumericUpDownChart.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownChart.Location = New System.Drawing.Point(954, 18)
        Me.NumericUpDownChart.Name = "NumericUpDownChart"
        Me.NumericUpDownChart.Size = New System.Drawing.Size(85, 23)
        Me.NumericUpDownChart.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.NumericUpDownChart, "Change the interval of pressure or temperature readings")
        '
        'ButtonStopChart
        '
        Me.ButtonStopChart.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonStopChart.Location = New System.Drawing.Point(9, 560)
        Me.ButtonStopChart.Name = "ButtonStopChart"
        Me.ButtonStopChart.Size = New System.Drawing.Size(75, 23)
        Me.ButtonStopChart.TabIndex = 3
        Me.ButtonStopChart.Text = "Stop/Start"
        Me.ToolTip1.SetToolTip(Me.ButtonStopChart, "Press the button to start or stop graphing and data logging")
        Me.ButtonStopChart.UseVisualStyleBackColor = True
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1072, 591)
        Me.Controls.Add(Me.ButtonStopChart)
        Me.Controls.Add(Me.NumericUpDownChart)
        Me.Controls.Add(Me.LabelTimer)
        Me.Controls.Add(Me.RadioButtonTemp)
        Me.Controls.Add(Me.RadioButtonPressure)
        Me.Controls.Add(Me.ButtonChartExit)
        Me.Controls.Add(Me.LabelChart)
        Me.Controls.Add(Me.Chart1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GP:50 Digi-Graph"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LabelChart As System.Windows.Forms.Label
    Friend WithEvents ButtonChartExit As System.Windows.Forms.Button
    Friend WithEvents RadioButtonPressure As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonTemp As System.Windows.Forms.RadioButton
    Friend WithEvents LabelTimer As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownChart As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonStopChart As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
