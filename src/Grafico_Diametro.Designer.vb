<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Grafico_Diametro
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Grafico_Diametro))
        Me.ChartDiametro = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Diametro = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelRugosidad = New System.Windows.Forms.Label()
        Me.LabelQ = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Rugosidad = New System.Windows.Forms.TextBox()
        Me.Q = New System.Windows.Forms.TextBox()
        Me.ViscosidadDinamica = New System.Windows.Forms.TextBox()
        Me.Densidad = New System.Windows.Forms.TextBox()
        Me.LabelDensidad = New System.Windows.Forms.Label()
        Me.LabelViscosidad = New System.Windows.Forms.Label()
        Me.Longitud = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.CheckBoxElevacion = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        CType(Me.ChartDiametro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ChartDiametro
        '
        ChartArea1.AxisX.InterlacedColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ChartArea1.AxisX.Interval = 10.0R
        ChartArea1.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisX.MajorGrid.Interval = 0R
        ChartArea1.AxisX.MajorGrid.IntervalOffset = 0R
        ChartArea1.AxisX.MajorGrid.IntervalOffsetType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorGrid.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Auto
        ChartArea1.AxisX.Maximum = 200.0R
        ChartArea1.AxisX.Minimum = 50.0R
        ChartArea1.AxisX.MinorGrid.Enabled = True
        ChartArea1.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea1.AxisX.ScaleView.MinSizeType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisX2.MinorGrid.Enabled = True
        ChartArea1.AxisX2.MinorGrid.LineColor = System.Drawing.SystemColors.ButtonFace
        ChartArea1.AxisX2.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MinorGrid.Enabled = True
        ChartArea1.AxisY.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea1.BackSecondaryColor = System.Drawing.Color.Blue
        ChartArea1.Name = "ChartArea1"
        Me.ChartDiametro.ChartAreas.Add(ChartArea1)
        Legend1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Legend1.DockedToChartArea = "ChartArea1"
        Legend1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend1.IsTextAutoFit = False
        Legend1.Name = "Legend2"
        Me.ChartDiametro.Legends.Add(Legend1)
        Me.ChartDiametro.Location = New System.Drawing.Point(13, 106)
        Me.ChartDiametro.Name = "ChartDiametro"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.Color = System.Drawing.Color.DarkBlue
        Series1.Legend = "Legend2"
        Series1.LegendText = "Tramos Rectos (Flujo Turbulento)"
        Series1.Name = "Turbulento"
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series2.Color = System.Drawing.Color.Red
        Series2.IsVisibleInLegend = False
        Series2.Legend = "Legend2"
        Series2.Name = "Punto"
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series3.Color = System.Drawing.Color.LimeGreen
        Series3.Legend = "Legend2"
        Series3.LegendText = "Tramos Rectos (Flujo Laminar)"
        Series3.Name = "Laminar"
        Series4.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series4.Color = System.Drawing.Color.Red
        Series4.Legend = "Legend2"
        Series4.LegendText = "Tramos Rectos (Z.transición, estimación)"
        Series4.Name = "ZonaTransicion"
        Series5.BorderWidth = 2
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series5.Color = System.Drawing.Color.Black
        Series5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series5.Legend = "Legend2"
        Series5.LegendText = "Accesorios"
        Series5.Name = "Accesorios"
        Series6.BorderWidth = 3
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series6.Color = System.Drawing.Color.DarkOrange
        Series6.Legend = "Legend2"
        Series6.Name = "Elevacion"
        Series7.BorderWidth = 3
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series7.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Series7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series7.Legend = "Legend2"
        Series7.LegendText = "TOTAL"
        Series7.MarkerSize = 2
        Series7.Name = "Total"
        Me.ChartDiametro.Series.Add(Series1)
        Me.ChartDiametro.Series.Add(Series2)
        Me.ChartDiametro.Series.Add(Series3)
        Me.ChartDiametro.Series.Add(Series4)
        Me.ChartDiametro.Series.Add(Series5)
        Me.ChartDiametro.Series.Add(Series6)
        Me.ChartDiametro.Series.Add(Series7)
        Me.ChartDiametro.Size = New System.Drawing.Size(903, 401)
        Me.ChartDiametro.TabIndex = 1
        Me.ChartDiametro.Text = "Chart1"
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(919, 519)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(22, 13)
        Me.Label29.TabIndex = 14
        Me.Label29.Text = "1.5"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(252, 519)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(22, 13)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "0.5"
        '
        'HScrollBar2
        '
        Me.HScrollBar2.LargeChange = 5
        Me.HScrollBar2.Location = New System.Drawing.Point(757, 519)
        Me.HScrollBar2.Maximum = 250
        Me.HScrollBar2.Minimum = 115
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HScrollBar2.Size = New System.Drawing.Size(159, 13)
        Me.HScrollBar2.TabIndex = 12
        Me.HScrollBar2.Value = 125
        '
        'HScrollBar1
        '
        Me.HScrollBar1.LargeChange = 5
        Me.HScrollBar1.Location = New System.Drawing.Point(92, 519)
        Me.HScrollBar1.Maximum = 95
        Me.HScrollBar1.Minimum = 40
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HScrollBar1.Size = New System.Drawing.Size(155, 13)
        Me.HScrollBar1.TabIndex = 11
        Me.HScrollBar1.Value = 75
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(358, 570)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(165, 34)
        Me.Button6.TabIndex = 10
        Me.Button6.Text = "ACTUALIZAR GRÁFICA"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Diametro
        '
        Me.Diametro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Diametro.Location = New System.Drawing.Point(588, 67)
        Me.Diametro.Name = "Diametro"
        Me.Diametro.ReadOnly = True
        Me.Diametro.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Diametro.Size = New System.Drawing.Size(98, 20)
        Me.Diametro.TabIndex = 33
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(493, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 13)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Diámetro Interno"
        '
        'LabelRugosidad
        '
        Me.LabelRugosidad.AutoSize = True
        Me.LabelRugosidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRugosidad.Location = New System.Drawing.Point(493, 92)
        Me.LabelRugosidad.Name = "LabelRugosidad"
        Me.LabelRugosidad.Size = New System.Drawing.Size(58, 13)
        Me.LabelRugosidad.TabIndex = 37
        Me.LabelRugosidad.Text = "Rugosidad"
        '
        'LabelQ
        '
        Me.LabelQ.AutoSize = True
        Me.LabelQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQ.Location = New System.Drawing.Point(243, 45)
        Me.LabelQ.Name = "LabelQ"
        Me.LabelQ.Size = New System.Drawing.Size(40, 13)
        Me.LabelQ.TabIndex = 28
        Me.LabelQ.Text = "Caudal"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(493, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(89, 13)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "Longitud Tubería"
        '
        'Rugosidad
        '
        Me.Rugosidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Rugosidad.Location = New System.Drawing.Point(588, 92)
        Me.Rugosidad.Name = "Rugosidad"
        Me.Rugosidad.ReadOnly = True
        Me.Rugosidad.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Rugosidad.Size = New System.Drawing.Size(98, 20)
        Me.Rugosidad.TabIndex = 36
        '
        'Q
        '
        Me.Q.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Q.Location = New System.Drawing.Point(302, 43)
        Me.Q.Name = "Q"
        Me.Q.ReadOnly = True
        Me.Q.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Q.Size = New System.Drawing.Size(100, 20)
        Me.Q.TabIndex = 27
        '
        'ViscosidadDinamica
        '
        Me.ViscosidadDinamica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ViscosidadDinamica.Location = New System.Drawing.Point(302, 92)
        Me.ViscosidadDinamica.Name = "ViscosidadDinamica"
        Me.ViscosidadDinamica.ReadOnly = True
        Me.ViscosidadDinamica.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ViscosidadDinamica.Size = New System.Drawing.Size(100, 20)
        Me.ViscosidadDinamica.TabIndex = 31
        '
        'Densidad
        '
        Me.Densidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Densidad.Location = New System.Drawing.Point(302, 67)
        Me.Densidad.Name = "Densidad"
        Me.Densidad.ReadOnly = True
        Me.Densidad.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Densidad.Size = New System.Drawing.Size(100, 20)
        Me.Densidad.TabIndex = 29
        '
        'LabelDensidad
        '
        Me.LabelDensidad.AutoSize = True
        Me.LabelDensidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDensidad.Location = New System.Drawing.Point(231, 70)
        Me.LabelDensidad.Name = "LabelDensidad"
        Me.LabelDensidad.Size = New System.Drawing.Size(52, 13)
        Me.LabelDensidad.TabIndex = 30
        Me.LabelDensidad.Text = "Densidad"
        '
        'LabelViscosidad
        '
        Me.LabelViscosidad.AutoSize = True
        Me.LabelViscosidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelViscosidad.Location = New System.Drawing.Point(178, 92)
        Me.LabelViscosidad.Name = "LabelViscosidad"
        Me.LabelViscosidad.Size = New System.Drawing.Size(105, 13)
        Me.LabelViscosidad.TabIndex = 32
        Me.LabelViscosidad.Text = "Viscosidad Dinámica"
        '
        'Longitud
        '
        Me.Longitud.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Longitud.Location = New System.Drawing.Point(588, 43)
        Me.Longitud.Name = "Longitud"
        Me.Longitud.ReadOnly = True
        Me.Longitud.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Longitud.Size = New System.Drawing.Size(98, 20)
        Me.Longitud.TabIndex = 35
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(299, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(320, 16)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "PÉRDIDA DE CARGA - DIÁMETRO INTERNO"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(408, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Label2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(408, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Label4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(408, 94)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "Label5"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(692, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 13)
        Me.Label6.TabIndex = 43
        Me.Label6.Text = "m"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(692, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 13)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "mm"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(692, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 13)
        Me.Label8.TabIndex = 45
        Me.Label8.Text = "mm"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(89, 506)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 13)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "Valor Mínimo Eje X"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(754, 506)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 13)
        Me.Label10.TabIndex = 49
        Me.Label10.Text = "Valor Máximo Eje X"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(155, 31)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(114, 38)
        Me.Button1.TabIndex = 50
        Me.Button1.Text = "Ver informe para impresión"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(21, 41)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox1.Size = New System.Drawing.Size(114, 21)
        Me.ComboBox1.TabIndex = 51
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(18, 25)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(112, 13)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "Seleccionar Impresora"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(614, 551)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(302, 101)
        Me.GroupBox1.TabIndex = 53
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Impresión"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(7, 19)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(156, 17)
        Me.CheckBox1.TabIndex = 54
        Me.CheckBox1.Text = "Pérdida de carga en metros"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(7, 62)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 55
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBox3)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Location = New System.Drawing.Point(95, 551)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(165, 101)
        Me.GroupBox2.TabIndex = 56
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Unidades"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"bar", "psi", "kPa", "MPa", "kgf/cm2", "mmHg", "atm", "mH2O", "ftH2O", "cmHg", "inHg", "Pa", "mmH2O", "mbar"})
        Me.ComboBox3.Location = New System.Drawing.Point(28, 59)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox3.TabIndex = 56
        '
        'CheckBoxElevacion
        '
        Me.CheckBoxElevacion.AutoSize = True
        Me.CheckBoxElevacion.Checked = True
        Me.CheckBoxElevacion.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxElevacion.Location = New System.Drawing.Point(358, 611)
        Me.CheckBoxElevacion.Name = "CheckBoxElevacion"
        Me.CheckBoxElevacion.Size = New System.Drawing.Size(154, 30)
        Me.CheckBoxElevacion.TabIndex = 57
        Me.CheckBoxElevacion.Text = "Mostrar Pérdida de carga" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "por diferencia de elevación"
        Me.CheckBoxElevacion.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(891, 9)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(77, 18)
        Me.Label21.TabIndex = 60
        Me.Label21.Text = "Ingeniería"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label25.Location = New System.Drawing.Point(725, 9)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(169, 18)
        Me.Label25.TabIndex = 59
        Me.Label25.Text = "Herramientas de"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Grafico_Diametro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(980, 693)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.CheckBoxElevacion)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Diametro)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LabelRugosidad)
        Me.Controls.Add(Me.LabelQ)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Rugosidad)
        Me.Controls.Add(Me.Q)
        Me.Controls.Add(Me.ViscosidadDinamica)
        Me.Controls.Add(Me.Densidad)
        Me.Controls.Add(Me.LabelDensidad)
        Me.Controls.Add(Me.LabelViscosidad)
        Me.Controls.Add(Me.Longitud)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.HScrollBar2)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.ChartDiametro)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Grafico_Diametro"
        Me.RightToLeftLayout = True
        Me.Text = "Pérdida de carga  VS diámetro"
        CType(Me.ChartDiametro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ChartDiametro As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Diametro As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelRugosidad As System.Windows.Forms.Label
    Friend WithEvents LabelQ As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Rugosidad As System.Windows.Forms.TextBox
    Friend WithEvents Q As System.Windows.Forms.TextBox
    Friend WithEvents ViscosidadDinamica As System.Windows.Forms.TextBox
    Friend WithEvents Densidad As System.Windows.Forms.TextBox
    Friend WithEvents LabelDensidad As System.Windows.Forms.Label
    Friend WithEvents LabelViscosidad As System.Windows.Forms.Label
    Friend WithEvents Longitud As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxElevacion As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
End Class
