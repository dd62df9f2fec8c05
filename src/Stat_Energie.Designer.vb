<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stat_Energie
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title3 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title4 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title5 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea6 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend6 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series12 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title6 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea7 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend7 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title7 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart3 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart4 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart5 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart6 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart7 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label10 = New System.Windows.Forms.Label()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.LightGray
        Me.Chart1.BorderlineColor = System.Drawing.Color.DarkCyan
        ChartArea1.AxisX.ArrowStyle = System.Windows.Forms.DataVisualization.Charting.AxisArrowStyle.Triangle
        ChartArea1.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisX.IsLabelAutoFit = False
        ChartArea1.AxisX.IsStartedFromZero = False
        ChartArea1.AxisX.LogarithmBase = 2.0R
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDot
        ChartArea1.AxisX.MinorGrid.Enabled = True
        ChartArea1.AxisX.MinorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisX.MinorTickMark.Enabled = True
        ChartArea1.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea1.AxisX.TitleFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea1.AxisY.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea1.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY.LogarithmBase = 2.0R
        ChartArea1.AxisY.Title = "Volt (V)"
        ChartArea1.AxisY.TitleFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea1.BackColor = System.Drawing.Color.Transparent
        ChartArea1.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
        ChartArea1.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.Alignment = System.Drawing.StringAlignment.Center
        Legend1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Legend1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend1.IsTextAutoFit = False
        Legend1.MaximumAutoSize = 80.0!
        Legend1.Name = "Legend1"
        Legend1.ShadowOffset = 5
        Legend1.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Legend1.TitleForeColor = System.Drawing.Color.Maroon
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(0, 308)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series1.LabelForeColor = System.Drawing.Color.SteelBlue
        Series1.Legend = "Legend1"
        Series1.Name = "Spannung"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series2.Color = System.Drawing.Color.Red
        Series2.Legend = "Legend1"
        Series2.Name = "Spannung kritisch"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Size = New System.Drawing.Size(339, 211)
        Me.Chart1.TabIndex = 7
        Title1.BackColor = System.Drawing.Color.Gainsboro
        Title1.BorderColor = System.Drawing.Color.Blue
        Title1.BorderWidth = 0
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Title1.Name = "Title1"
        Title1.Text = "Zelle 1"
        Title1.TextStyle = System.Windows.Forms.DataVisualization.Charting.TextStyle.Shadow
        Me.Chart1.Titles.Add(Title1)
        '
        'Chart2
        '
        Me.Chart2.BackColor = System.Drawing.Color.LightGray
        Me.Chart2.BorderlineColor = System.Drawing.Color.DarkCyan
        ChartArea2.AxisX.ArrowStyle = System.Windows.Forms.DataVisualization.Charting.AxisArrowStyle.Triangle
        ChartArea2.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.AxisX.IsLabelAutoFit = False
        ChartArea2.AxisX.IsStartedFromZero = False
        ChartArea2.AxisX.LogarithmBase = 2.0R
        ChartArea2.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDot
        ChartArea2.AxisX.MinorGrid.Enabled = True
        ChartArea2.AxisX.MinorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea2.AxisX.MinorTickMark.Enabled = True
        ChartArea2.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea2.AxisX.TitleFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea2.AxisY.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea2.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.AxisY.LogarithmBase = 2.0R
        ChartArea2.AxisY.Title = "Volt (V)"
        ChartArea2.AxisY.TitleFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea2.BackColor = System.Drawing.Color.Transparent
        ChartArea2.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
        ChartArea2.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartArea2.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea2)
        Legend2.Alignment = System.Drawing.StringAlignment.Center
        Legend2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Legend2.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        Legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend2.IsTextAutoFit = False
        Legend2.MaximumAutoSize = 80.0!
        Legend2.Name = "Legend1"
        Legend2.ShadowOffset = 5
        Legend2.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Legend2.TitleForeColor = System.Drawing.Color.Maroon
        Me.Chart2.Legends.Add(Legend2)
        Me.Chart2.Location = New System.Drawing.Point(655, 521)
        Me.Chart2.Name = "Chart2"
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series3.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series3.Legend = "Legend1"
        Series3.Name = "Spannung"
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series4.Color = System.Drawing.Color.Red
        Series4.Legend = "Legend1"
        Series4.Name = "Spannung kritisch"
        Me.Chart2.Series.Add(Series3)
        Me.Chart2.Series.Add(Series4)
        Me.Chart2.Size = New System.Drawing.Size(353, 208)
        Me.Chart2.TabIndex = 9
        Title2.BackColor = System.Drawing.Color.Gainsboro
        Title2.BorderColor = System.Drawing.Color.Blue
        Title2.BorderWidth = 0
        Title2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Title2.Name = "Title1"
        Title2.Text = "Zelle 6"
        Title2.TextStyle = System.Windows.Forms.DataVisualization.Charting.TextStyle.Shadow
        Me.Chart2.Titles.Add(Title2)
        '
        'Chart3
        '
        Me.Chart3.BackColor = System.Drawing.Color.LightGray
        Me.Chart3.BorderlineColor = System.Drawing.Color.DarkCyan
        ChartArea3.AxisX.ArrowStyle = System.Windows.Forms.DataVisualization.Charting.AxisArrowStyle.Triangle
        ChartArea3.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea3.AxisX.IsLabelAutoFit = False
        ChartArea3.AxisX.IsStartedFromZero = False
        ChartArea3.AxisX.LogarithmBase = 2.0R
        ChartArea3.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDot
        ChartArea3.AxisX.MinorGrid.Enabled = True
        ChartArea3.AxisX.MinorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea3.AxisX.MinorTickMark.Enabled = True
        ChartArea3.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea3.AxisX.TitleFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea3.AxisY.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea3.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea3.AxisY.LogarithmBase = 2.0R
        ChartArea3.AxisY.Title = "Volt (V)"
        ChartArea3.AxisY.TitleFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea3.BackColor = System.Drawing.Color.Transparent
        ChartArea3.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
        ChartArea3.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartArea3.Name = "ChartArea1"
        Me.Chart3.ChartAreas.Add(ChartArea3)
        Legend3.Alignment = System.Drawing.StringAlignment.Center
        Legend3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Legend3.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        Legend3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend3.IsTextAutoFit = False
        Legend3.MaximumAutoSize = 80.0!
        Legend3.Name = "Legend1"
        Legend3.ShadowOffset = 5
        Legend3.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Legend3.TitleForeColor = System.Drawing.Color.Maroon
        Me.Chart3.Legends.Add(Legend3)
        Me.Chart3.Location = New System.Drawing.Point(655, 308)
        Me.Chart3.Name = "Chart3"
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series5.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series5.Legend = "Legend1"
        Series5.Name = "Spannung"
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series6.Color = System.Drawing.Color.Red
        Series6.Legend = "Legend1"
        Series6.Name = "Spannung kritisch"
        Me.Chart3.Series.Add(Series5)
        Me.Chart3.Series.Add(Series6)
        Me.Chart3.Size = New System.Drawing.Size(353, 211)
        Me.Chart3.TabIndex = 10
        Title3.BackColor = System.Drawing.Color.Gainsboro
        Title3.BorderColor = System.Drawing.Color.Blue
        Title3.BorderWidth = 0
        Title3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Title3.Name = "Title1"
        Title3.Text = "Zelle 3"
        Title3.TextStyle = System.Windows.Forms.DataVisualization.Charting.TextStyle.Shadow
        Me.Chart3.Titles.Add(Title3)
        '
        'Chart4
        '
        Me.Chart4.BackColor = System.Drawing.Color.LightGray
        Me.Chart4.BorderlineColor = System.Drawing.Color.DarkCyan
        ChartArea4.AxisX.ArrowStyle = System.Windows.Forms.DataVisualization.Charting.AxisArrowStyle.Triangle
        ChartArea4.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea4.AxisX.IsLabelAutoFit = False
        ChartArea4.AxisX.IsStartedFromZero = False
        ChartArea4.AxisX.LogarithmBase = 2.0R
        ChartArea4.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDot
        ChartArea4.AxisX.MinorGrid.Enabled = True
        ChartArea4.AxisX.MinorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea4.AxisX.MinorTickMark.Enabled = True
        ChartArea4.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea4.AxisX.TitleFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea4.AxisY.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea4.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea4.AxisY.LogarithmBase = 2.0R
        ChartArea4.AxisY.Title = "Volt (V)"
        ChartArea4.AxisY.TitleFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea4.BackColor = System.Drawing.Color.Transparent
        ChartArea4.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
        ChartArea4.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartArea4.Name = "ChartArea1"
        Me.Chart4.ChartAreas.Add(ChartArea4)
        Legend4.Alignment = System.Drawing.StringAlignment.Center
        Legend4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Legend4.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        Legend4.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend4.IsTextAutoFit = False
        Legend4.MaximumAutoSize = 80.0!
        Legend4.Name = "Legend1"
        Legend4.ShadowOffset = 5
        Legend4.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Legend4.TitleForeColor = System.Drawing.Color.Maroon
        Me.Chart4.Legends.Add(Legend4)
        Me.Chart4.Location = New System.Drawing.Point(0, 0)
        Me.Chart4.Name = "Chart4"
        Series7.BorderWidth = 2
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series7.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series7.Legend = "Legend1"
        Series7.Name = "Gesamtspannung"
        Series8.BorderColor = System.Drawing.Color.WhiteSmoke
        Series8.BorderWidth = 2
        Series8.ChartArea = "ChartArea1"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series8.Color = System.Drawing.Color.Red
        Series8.Legend = "Legend1"
        Series8.Name = "Spannung kritisch"
        Me.Chart4.Series.Add(Series7)
        Me.Chart4.Series.Add(Series8)
        Me.Chart4.Size = New System.Drawing.Size(1008, 307)
        Me.Chart4.TabIndex = 11
        Title4.BackColor = System.Drawing.Color.Gainsboro
        Title4.BorderColor = System.Drawing.Color.Blue
        Title4.BorderWidth = 0
        Title4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Title4.Name = "Title1"
        Title4.Text = "Akku"
        Title4.TextStyle = System.Windows.Forms.DataVisualization.Charting.TextStyle.Shadow
        Me.Chart4.Titles.Add(Title4)
        '
        'Chart5
        '
        Me.Chart5.BackColor = System.Drawing.Color.LightGray
        Me.Chart5.BorderlineColor = System.Drawing.Color.DarkCyan
        ChartArea5.AxisX.ArrowStyle = System.Windows.Forms.DataVisualization.Charting.AxisArrowStyle.Triangle
        ChartArea5.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea5.AxisX.IsLabelAutoFit = False
        ChartArea5.AxisX.IsStartedFromZero = False
        ChartArea5.AxisX.LogarithmBase = 2.0R
        ChartArea5.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDot
        ChartArea5.AxisX.MinorGrid.Enabled = True
        ChartArea5.AxisX.MinorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea5.AxisX.MinorTickMark.Enabled = True
        ChartArea5.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea5.AxisX.TitleFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea5.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea5.AxisY.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea5.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea5.AxisY.LogarithmBase = 2.0R
        ChartArea5.AxisY.Title = "Volt (V)"
        ChartArea5.AxisY.TitleFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea5.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea5.BackColor = System.Drawing.Color.Transparent
        ChartArea5.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
        ChartArea5.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartArea5.Name = "ChartArea1"
        Me.Chart5.ChartAreas.Add(ChartArea5)
        Legend5.Alignment = System.Drawing.StringAlignment.Center
        Legend5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Legend5.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        Legend5.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend5.IsTextAutoFit = False
        Legend5.MaximumAutoSize = 80.0!
        Legend5.Name = "Legend1"
        Legend5.ShadowOffset = 5
        Legend5.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Legend5.TitleForeColor = System.Drawing.Color.Maroon
        Me.Chart5.Legends.Add(Legend5)
        Me.Chart5.Location = New System.Drawing.Point(0, 521)
        Me.Chart5.Name = "Chart5"
        Series9.ChartArea = "ChartArea1"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series9.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series9.Legend = "Legend1"
        Series9.Name = "Spannung"
        Series10.ChartArea = "ChartArea1"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series10.Color = System.Drawing.Color.Red
        Series10.Legend = "Legend1"
        Series10.Name = "Spannung kritisch"
        Me.Chart5.Series.Add(Series9)
        Me.Chart5.Series.Add(Series10)
        Me.Chart5.Size = New System.Drawing.Size(339, 208)
        Me.Chart5.TabIndex = 12
        Title5.BackColor = System.Drawing.Color.Gainsboro
        Title5.BorderColor = System.Drawing.Color.Blue
        Title5.BorderWidth = 0
        Title5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Title5.Name = "Title1"
        Title5.Text = "Zelle 4"
        Title5.TextStyle = System.Windows.Forms.DataVisualization.Charting.TextStyle.Shadow
        Me.Chart5.Titles.Add(Title5)
        '
        'Chart6
        '
        Me.Chart6.BackColor = System.Drawing.Color.LightGray
        Me.Chart6.BorderlineColor = System.Drawing.Color.DarkCyan
        ChartArea6.AxisX.ArrowStyle = System.Windows.Forms.DataVisualization.Charting.AxisArrowStyle.Triangle
        ChartArea6.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea6.AxisX.IsLabelAutoFit = False
        ChartArea6.AxisX.IsStartedFromZero = False
        ChartArea6.AxisX.LogarithmBase = 2.0R
        ChartArea6.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea6.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDot
        ChartArea6.AxisX.MinorGrid.Enabled = True
        ChartArea6.AxisX.MinorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea6.AxisX.MinorTickMark.Enabled = True
        ChartArea6.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea6.AxisX.TitleFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea6.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea6.AxisY.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea6.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea6.AxisY.LogarithmBase = 2.0R
        ChartArea6.AxisY.Title = "Volt (V)"
        ChartArea6.AxisY.TitleFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea6.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea6.BackColor = System.Drawing.Color.Transparent
        ChartArea6.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
        ChartArea6.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartArea6.Name = "ChartArea1"
        Me.Chart6.ChartAreas.Add(ChartArea6)
        Legend6.Alignment = System.Drawing.StringAlignment.Center
        Legend6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Legend6.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        Legend6.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend6.IsTextAutoFit = False
        Legend6.MaximumAutoSize = 80.0!
        Legend6.Name = "Legend1"
        Legend6.ShadowOffset = 5
        Legend6.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Legend6.TitleForeColor = System.Drawing.Color.Maroon
        Me.Chart6.Legends.Add(Legend6)
        Me.Chart6.Location = New System.Drawing.Point(337, 521)
        Me.Chart6.Name = "Chart6"
        Series11.ChartArea = "ChartArea1"
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series11.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series11.Legend = "Legend1"
        Series11.Name = "Spannung"
        Series12.ChartArea = "ChartArea1"
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series12.Color = System.Drawing.Color.Red
        Series12.Legend = "Legend1"
        Series12.Name = "Spannung kritisch"
        Me.Chart6.Series.Add(Series11)
        Me.Chart6.Series.Add(Series12)
        Me.Chart6.Size = New System.Drawing.Size(320, 208)
        Me.Chart6.TabIndex = 13
        Title6.BackColor = System.Drawing.Color.Gainsboro
        Title6.BorderColor = System.Drawing.Color.Blue
        Title6.BorderWidth = 0
        Title6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Title6.Name = "Title1"
        Title6.Text = "Zelle 5"
        Title6.TextStyle = System.Windows.Forms.DataVisualization.Charting.TextStyle.Shadow
        Me.Chart6.Titles.Add(Title6)
        '
        'Chart7
        '
        Me.Chart7.BackColor = System.Drawing.Color.LightGray
        Me.Chart7.BorderlineColor = System.Drawing.Color.DarkCyan
        ChartArea7.AxisX.ArrowStyle = System.Windows.Forms.DataVisualization.Charting.AxisArrowStyle.Triangle
        ChartArea7.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea7.AxisX.IsLabelAutoFit = False
        ChartArea7.AxisX.IsStartedFromZero = False
        ChartArea7.AxisX.LogarithmBase = 2.0R
        ChartArea7.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea7.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDot
        ChartArea7.AxisX.MinorGrid.Enabled = True
        ChartArea7.AxisX.MinorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea7.AxisX.MinorTickMark.Enabled = True
        ChartArea7.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea7.AxisX.TitleFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea7.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea7.AxisY.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea7.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea7.AxisY.LogarithmBase = 2.0R
        ChartArea7.AxisY.Title = "Volt (V)"
        ChartArea7.AxisY.TitleFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea7.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea7.BackColor = System.Drawing.Color.Transparent
        ChartArea7.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
        ChartArea7.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartArea7.Name = "ChartArea1"
        Me.Chart7.ChartAreas.Add(ChartArea7)
        Legend7.Alignment = System.Drawing.StringAlignment.Center
        Legend7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Legend7.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        Legend7.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend7.IsTextAutoFit = False
        Legend7.MaximumAutoSize = 80.0!
        Legend7.Name = "Legend1"
        Legend7.ShadowOffset = 5
        Legend7.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Legend7.TitleForeColor = System.Drawing.Color.Maroon
        Me.Chart7.Legends.Add(Legend7)
        Me.Chart7.Location = New System.Drawing.Point(337, 308)
        Me.Chart7.Name = "Chart7"
        Series13.ChartArea = "ChartArea1"
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series13.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series13.Legend = "Legend1"
        Series13.Name = "Spannung"
        Series14.ChartArea = "ChartArea1"
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series14.Color = System.Drawing.Color.Red
        Series14.Legend = "Legend1"
        Series14.Name = "Spannung kritisch"
        Me.Chart7.Series.Add(Series13)
        Me.Chart7.Series.Add(Series14)
        Me.Chart7.Size = New System.Drawing.Size(320, 211)
        Me.Chart7.TabIndex = 14
        Title7.BackColor = System.Drawing.Color.Gainsboro
        Title7.BorderColor = System.Drawing.Color.Blue
        Title7.BorderWidth = 0
        Title7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Title7.Name = "Title1"
        Title7.Text = "Zelle 2"
        Title7.TextStyle = System.Windows.Forms.DataVisualization.Charting.TextStyle.Shadow
        Me.Chart7.Titles.Add(Title7)
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.LightGray
        Me.Label10.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(-2, 709)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 20)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "GPS LogAnalyzer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "©2020 J.Beispiel"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Stat_Energie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Chart6)
        Me.Controls.Add(Me.Chart5)
        Me.Controls.Add(Me.Chart2)
        Me.Controls.Add(Me.Chart4)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.Chart7)
        Me.Controls.Add(Me.Chart3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Stat_Energie"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Energie"
        Me.TopMost = True
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
    Friend WithEvents Chart2 As DataVisualization.Charting.Chart
    Friend WithEvents Chart3 As DataVisualization.Charting.Chart
    Friend WithEvents Chart4 As DataVisualization.Charting.Chart
    Friend WithEvents Chart5 As DataVisualization.Charting.Chart
    Friend WithEvents Chart6 As DataVisualization.Charting.Chart
    Friend WithEvents Chart7 As DataVisualization.Charting.Chart
    Friend WithEvents Label10 As Label
End Class
