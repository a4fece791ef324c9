<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    Friend WithEvents RCB_Chart As DataVisualization.Charting.Chart
    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.RCB_Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.CB_Riostras_ID = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        CType(Me.RCB_Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RCB_Chart
        '
        ChartArea1.Name = "ChartArea1"
        Me.RCB_Chart.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.RCB_Chart.Legends.Add(Legend1)
        Me.RCB_Chart.Location = New System.Drawing.Point(6, 19)
        Me.RCB_Chart.Name = "RCB_Chart"
        Series1.BackSecondaryColor = System.Drawing.Color.White
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.Color = System.Drawing.Color.Red
        Series1.LabelBackColor = System.Drawing.Color.White
        Series1.LabelBorderWidth = 2
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Series1.SmartLabelStyle.CalloutLineAnchorCapStyle = System.Windows.Forms.DataVisualization.Charting.LineAnchorCapStyle.Square
        Series1.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Me.RCB_Chart.Series.Add(Series1)
        Me.RCB_Chart.Size = New System.Drawing.Size(733, 400)
        Me.RCB_Chart.TabIndex = 0
        Me.RCB_Chart.Text = "Chart1"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(12, 9)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(55, 15)
        Me.Label70.TabIndex = 66
        Me.Label70.Text = "Brace ID:"
        '
        'CB_Riostras_ID
        '
        Me.CB_Riostras_ID.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Riostras_ID.FormattingEnabled = True
        Me.CB_Riostras_ID.Location = New System.Drawing.Point(81, 7)
        Me.CB_Riostras_ID.Name = "CB_Riostras_ID"
        Me.CB_Riostras_ID.Size = New System.Drawing.Size(126, 23)
        Me.CB_Riostras_ID.TabIndex = 65
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RCB_Chart)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(15, 49)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(750, 431)
        Me.GroupBox1.TabIndex = 67
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Backbone Curve"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(780, 495)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.CB_Riostras_ID)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.Text = "BRB Graphics"
        CType(Me.RCB_Chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label70 As Label
    Friend WithEvents CB_Riostras_ID As ComboBox
    Friend WithEvents GroupBox1 As GroupBox
End Class
