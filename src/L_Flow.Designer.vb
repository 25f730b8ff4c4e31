<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class L_Flow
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

    'NOTE: the following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(L_Flow))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Graficas = New System.Windows.Forms.TabPage()
        Me.Button_Viscosidad = New System.Windows.Forms.Button()
        Me.Button_Rugosidad = New System.Windows.Forms.Button()
        Me.Button_Caudal = New System.Windows.Forms.Button()
        Me.Button_Diametro = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PC_TOTAL_m = New System.Windows.Forms.Label()
        Me.PC_TOTAL = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.PCdesnivel = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Elevacion = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Accesorios = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PCargaAccesorios = New System.Windows.Forms.TextBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.BotonNuevoAccesorio = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Descripcion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cantidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FactorK = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PerdidaCarga = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPrincipal = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Labelffriccion = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TipoFlujo = New System.Windows.Forms.Label()
        Me.Velocidad = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Reynolds = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Q = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Diametro = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelQ = New System.Windows.Forms.Label()
        Me.mm = New System.Windows.Forms.Label()
        Me.Densidad = New System.Windows.Forms.TextBox()
        Me.LabelDensidad = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ViscosidadDinamica = New System.Windows.Forms.TextBox()
        Me.UdsViscosidadDinamica = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.FactorFriccion = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Rugosidad = New System.Windows.Forms.TextBox()
        Me.LabelRugosidad = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.UdsPresion = New System.Windows.Forms.ComboBox()
        Me.Longitud = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Tabs = New System.Windows.Forms.TabControl()
        Me.Bomba = New System.Windows.Forms.TabPage()
        Me.BombaUdsCaudal = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.CheckBoxBombaRectos = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Y4 = New System.Windows.Forms.TextBox()
        Me.X4 = New System.Windows.Forms.TextBox()
        Me.Y3 = New System.Windows.Forms.TextBox()
        Me.X3 = New System.Windows.Forms.TextBox()
        Me.Y2 = New System.Windows.Forms.TextBox()
        Me.X2 = New System.Windows.Forms.TextBox()
        Me.Y1 = New System.Windows.Forms.TextBox()
        Me.X1 = New System.Windows.Forms.TextBox()
        Me.Y0 = New System.Windows.Forms.TextBox()
        Me.X0 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CheckBoxBombaDesnivel = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBombaAccesorios = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.GraficoBombaHmax = New System.Windows.Forms.TextBox()
        Me.GraficoBombaHmin = New System.Windows.Forms.TextBox()
        Me.GraficoBombaQMax = New System.Windows.Forms.TextBox()
        Me.GraficoBombaQMin = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.RichTextBox11 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox9 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox8 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox7 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabPage6.SuspendLayout()
        Me.Graficas.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Accesorios.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPrincipal.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Tabs.SuspendLayout()
        Me.Bomba.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "FLPAC.ico")
        Me.ImageList2.Images.SetKeyName(1, "Desert.jpg")
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TextBox1)
        Me.TabPage6.Controls.Add(Me.Label21)
        Me.TabPage6.Controls.Add(Me.Label25)
        Me.TabPage6.Controls.Add(Me.Label26)
        Me.TabPage6.Controls.Add(Me.Label27)
        Me.TabPage6.Controls.Add(Me.RichTextBox1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(874, 521)
        Me.TabPage6.TabIndex = 6
        Me.TabPage6.Text = "Acerca de..."
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(580, 52)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(205, 20)
        Me.TextBox1.TabIndex = 31
        Me.TextBox1.Text = "www.calculo-tuberias.example"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(125, 125)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(589, 60)
        Me.Label21.TabIndex = 27
        Me.Label21.Text = "Aplicación para el cálculo de pérdida de carga en tuberías para líquidos"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Trebuchet MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(124, 82)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(138, 31)
        Me.Label25.TabIndex = 26
        Me.Label25.Text = "L Flow v1.3"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Trebuchet MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(708, 18)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(118, 31)
        Me.Label26.TabIndex = 25
        Me.Label26.Text = "Cálculo"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Trebuchet MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label27.Location = New System.Drawing.Point(542, 18)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(169, 31)
        Me.Label27.TabIndex = 24
        Me.Label27.Text = "Soluciones de"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(129, 208)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(585, 91)
        Me.RichTextBox1.TabIndex = 23
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'Graficas
        '
        Me.Graficas.Controls.Add(Me.Button_Viscosidad)
        Me.Graficas.Controls.Add(Me.Button_Rugosidad)
        Me.Graficas.Controls.Add(Me.Button_Caudal)
        Me.Graficas.Controls.Add(Me.Button_Diametro)
        Me.Graficas.Location = New System.Drawing.Point(4, 22)
        Me.Graficas.Name = "Graficas"
        Me.Graficas.Padding = New System.Windows.Forms.Padding(3)
        Me.Graficas.Size = New System.Drawing.Size(874, 521)
        Me.Graficas.TabIndex = 4
        Me.Graficas.Text = "GRÁFICAS"
        Me.Graficas.UseVisualStyleBackColor = True
        '
        'Button_Viscosidad
        '
        Me.Button_Viscosidad.Location = New System.Drawing.Point(464, 245)
        Me.Button_Viscosidad.Name = "Button_Viscosidad"
        Me.Button_Viscosidad.Size = New System.Drawing.Size(176, 60)
        Me.Button_Viscosidad.TabIndex = 53
        Me.Button_Viscosidad.Text = "Pérdida de Carga - Viscosidad"
        Me.ToolTip1.SetToolTip(Me.Button_Viscosidad, "Pérdida de Carga en función de la Viscosidad Dinámica")
        Me.Button_Viscosidad.UseVisualStyleBackColor = True
        '
        'Button_Rugosidad
        '
        Me.Button_Rugosidad.Location = New System.Drawing.Point(464, 151)
        Me.Button_Rugosidad.Name = "Button_Rugosidad"
        Me.Button_Rugosidad.Size = New System.Drawing.Size(176, 60)
        Me.Button_Rugosidad.TabIndex = 52
        Me.Button_Rugosidad.Text = "Pérdida de Carga - Rugosidad"
        Me.ToolTip1.SetToolTip(Me.Button_Rugosidad, "Pérdida de carga en función de la rugosidad del material.")
        Me.Button_Rugosidad.UseVisualStyleBackColor = True
        '
        'Button_Caudal
        '
        Me.Button_Caudal.Location = New System.Drawing.Point(224, 245)
        Me.Button_Caudal.Name = "Button_Caudal"
        Me.Button_Caudal.Size = New System.Drawing.Size(176, 60)
        Me.Button_Caudal.TabIndex = 51
        Me.Button_Caudal.Text = "Pérdida de Carga - Caudal"
        Me.ToolTip1.SetToolTip(Me.Button_Caudal, "Pérdida de carga en función del caudal")
        Me.Button_Caudal.UseVisualStyleBackColor = True
        '
        'Button_Diametro
        '
        Me.Button_Diametro.Enabled = False
        Me.Button_Diametro.Location = New System.Drawing.Point(224, 151)
        Me.Button_Diametro.Name = "Button_Diametro"
        Me.Button_Diametro.Size = New System.Drawing.Size(176, 60)
        Me.Button_Diametro.TabIndex = 50
        Me.Button_Diametro.Text = "Pérdida de Carga - Diámetro"
        Me.ToolTip1.SetToolTip(Me.Button_Diametro, resources.GetString("Button_Diametro.ToolTip"))
        Me.Button_Diametro.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PictureBox1)
        Me.TabPage3.Controls.Add(Me.GroupBox8)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(874, 521)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "DESNIVEL"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(30, 98)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(415, 239)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 47
        Me.PictureBox1.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label19)
        Me.GroupBox8.Controls.Add(Me.PC_TOTAL_m)
        Me.GroupBox8.Controls.Add(Me.PC_TOTAL)
        Me.GroupBox8.Controls.Add(Me.ComboBox6)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(474, 194)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(366, 134)
        Me.GroupBox8.TabIndex = 46
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "PÉRDIDA DE CARGA TOTAL (Tramos Rectos + Accesorios + Elevación )"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(249, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(15, 13)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "m"
        '
        'PC_TOTAL_m
        '
        Me.PC_TOTAL_m.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PC_TOTAL_m.Location = New System.Drawing.Point(141, 41)
        Me.PC_TOTAL_m.Name = "PC_TOTAL_m"
        Me.PC_TOTAL_m.Size = New System.Drawing.Size(98, 20)
        Me.PC_TOTAL_m.TabIndex = 42
        Me.ToolTip1.SetToolTip(Me.PC_TOTAL_m, "Pérdida de carga total, sumando los valores de pérdida de carga en " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tramos rectos, pérdida de carg" & _
                "a en accesorios y diferencia de presión" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "por elevación. Expresado en metros")
        '
        'PC_TOTAL
        '
        Me.PC_TOTAL.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PC_TOTAL.Location = New System.Drawing.Point(141, 70)
        Me.PC_TOTAL.Name = "PC_TOTAL"
        Me.PC_TOTAL.Size = New System.Drawing.Size(98, 20)
        Me.PC_TOTAL.TabIndex = 39
        Me.ToolTip1.SetToolTip(Me.PC_TOTAL, "Pérdida de carga total, sumando los valores de pérdida de carga en " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tramos rectos, pérdida de carg" & _
                "a en accesorios y diferencia de presión" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "por elevación. Expresado en unidades de" & _
                " presión.")
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"bar", "psi", "kPa", "MPa", "kgf/cm2", "mmHg", "atm", "mH2O", "ftH2O", "cmHg", "inHg", "Pa", "mmH2O", "mbar"})
        Me.ComboBox6.Location = New System.Drawing.Point(245, 70)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(83, 21)
        Me.ComboBox6.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.ComboBox6, "Unidades de presión.")
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.PCdesnivel)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.ComboBox4)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.Elevacion)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(474, 108)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(366, 80)
        Me.GroupBox6.TabIndex = 45
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Diferencia de presión por elevación de la tubería"
        '
        'PCdesnivel
        '
        Me.PCdesnivel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PCdesnivel.Location = New System.Drawing.Point(141, 53)
        Me.PCdesnivel.Name = "PCdesnivel"
        Me.PCdesnivel.Size = New System.Drawing.Size(98, 20)
        Me.PCdesnivel.TabIndex = 39
        Me.PCdesnivel.Text = "0"
        Me.ToolTip1.SetToolTip(Me.PCdesnivel, "Equivalente en unidades de presión")
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(28, 48)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(107, 26)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Diferencia de presión" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "por desnivel"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"bar", "psi", "kPa", "MPa", "kgf/cm2", "atm", "cmHg", "inHg", "Pa", "mbar"})
        Me.ComboBox4.Location = New System.Drawing.Point(245, 53)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(83, 21)
        Me.ComboBox4.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.ComboBox4, "Unidades de presión")
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(249, 33)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(15, 13)
        Me.Label23.TabIndex = 27
        Me.Label23.Text = "m"
        '
        'Elevacion
        '
        Me.Elevacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Elevacion.Location = New System.Drawing.Point(141, 26)
        Me.Elevacion.Name = "Elevacion"
        Me.Elevacion.Size = New System.Drawing.Size(98, 20)
        Me.Elevacion.TabIndex = 7
        Me.Elevacion.Text = "0"
        Me.ToolTip1.SetToolTip(Me.Elevacion, "Diferencia entre la elevación en la salida de la tubería y la entrada. Si eleva" & _
                "ción de la salida " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "es superior a la de la entrada el valor será positivo. En c" & _
                "aso contrario será negativo.")
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(46, 26)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(75, 13)
        Me.Label24.TabIndex = 26
        Me.Label24.Text = "Elevación ( h )"
        '
        'Accesorios
        '
        Me.Accesorios.Controls.Add(Me.GroupBox7)
        Me.Accesorios.Controls.Add(Me.Button8)
        Me.Accesorios.Controls.Add(Me.BotonNuevoAccesorio)
        Me.Accesorios.Controls.Add(Me.DataGridView1)
        Me.Accesorios.Location = New System.Drawing.Point(4, 22)
        Me.Accesorios.Name = "Accesorios"
        Me.Accesorios.Padding = New System.Windows.Forms.Padding(3)
        Me.Accesorios.Size = New System.Drawing.Size(874, 521)
        Me.Accesorios.TabIndex = 2
        Me.Accesorios.Text = "ACCESORIOS"
        Me.Accesorios.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.GroupBox7.Controls.Add(Me.PCargaAccesorios)
        Me.GroupBox7.Controls.Add(Me.ComboBox5)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(200, 400)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(366, 77)
        Me.GroupBox7.TabIndex = 44
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Pérdida de carga en válvulas y accesorios"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(244, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 13)
        Me.Label15.TabIndex = 41
        Me.Label15.Text = "m"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(24, 41)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(115, 26)
        Me.Label22.TabIndex = 40
        Me.Label22.Text = "Perdida carga válvulas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " y accesorios (3)"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(140, 41)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(98, 20)
        Me.Label18.TabIndex = 39
        Me.ToolTip1.SetToolTip(Me.Label18, "Pérdida de Carga total en accesorios, expresada en las unidades de presión selec" & _
                "cionadas")
        '
        'PCargaAccesorios
        '
        Me.PCargaAccesorios.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PCargaAccesorios.Enabled = False
        Me.PCargaAccesorios.Location = New System.Drawing.Point(140, 19)
        Me.PCargaAccesorios.Name = "PCargaAccesorios"
        Me.PCargaAccesorios.Size = New System.Drawing.Size(98, 20)
        Me.PCargaAccesorios.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.PCargaAccesorios, "Pérdida de Carga total en accesorios, expresada en metros")
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"bar", "psi", "kPa", "MPa", "kgf/cm2", "mmHg", "atm", "mH2O", "ftH2O", "cmHg", "inHg", "Pa", "mmH2O", "mbar"})
        Me.ComboBox5.Location = New System.Drawing.Point(244, 41)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(83, 21)
        Me.ComboBox5.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.ComboBox5, "Selección de unidades de presión para la pérdida de carga total en accesorios")
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(209, 21)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(178, 22)
        Me.Button8.TabIndex = 4
        Me.Button8.Text = "Eliminar Accesorio"
        Me.ToolTip1.SetToolTip(Me.Button8, "Pulsar para eliminar el accesorio resaltado en la pantalla")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'BotonNuevoAccesorio
        '
        Me.BotonNuevoAccesorio.Location = New System.Drawing.Point(21, 22)
        Me.BotonNuevoAccesorio.Name = "BotonNuevoAccesorio"
        Me.BotonNuevoAccesorio.Size = New System.Drawing.Size(176, 21)
        Me.BotonNuevoAccesorio.TabIndex = 1
        Me.BotonNuevoAccesorio.Text = "Añadir Accesorio"
        Me.ToolTip1.SetToolTip(Me.BotonNuevoAccesorio, "Pulsar para añadir un nuevo accesorio a la lista")
        Me.BotonNuevoAccesorio.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Codigo, Me.Descripcion, Me.Cantidad, Me.FactorK, Me.Kv, Me.PerdidaCarga})
        Me.DataGridView1.Location = New System.Drawing.Point(21, 58)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(822, 323)
        Me.DataGridView1.TabIndex = 0
        '
        'Codigo
        '
        Me.Codigo.HeaderText = "Código"
        Me.Codigo.Name = "Codigo"
        Me.Codigo.ReadOnly = True
        Me.Codigo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Codigo.Width = 5
        '
        'Descripcion
        '
        Me.Descripcion.HeaderText = "Descripción (Opcional)"
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.ReadOnly = True
        Me.Descripcion.Width = 460
        '
        'Cantidad
        '
        Me.Cantidad.HeaderText = "Cantidad"
        Me.Cantidad.Name = "Cantidad"
        Me.Cantidad.ReadOnly = True
        Me.Cantidad.Width = 50
        '
        'FactorK
        '
        Me.FactorK.HeaderText = "Factor K"
        Me.FactorK.Name = "FactorK"
        Me.FactorK.ReadOnly = True
        '
        'Kv
        '
        Me.Kv.HeaderText = "Kv"
        Me.Kv.Name = "Kv"
        Me.Kv.ReadOnly = True
        '
        'PerdidaCarga
        '
        Me.PerdidaCarga.HeaderText = "Perdida Carga (m)"
        Me.PerdidaCarga.Name = "PerdidaCarga"
        Me.PerdidaCarga.ReadOnly = True
        '
        'TabPrincipal
        '
        Me.TabPrincipal.Controls.Add(Me.Button2)
        Me.TabPrincipal.Controls.Add(Me.Labelffriccion)
        Me.TabPrincipal.Controls.Add(Me.GroupBox3)
        Me.TabPrincipal.Controls.Add(Me.GroupBox1)
        Me.TabPrincipal.Controls.Add(Me.GroupBox4)
        Me.TabPrincipal.Controls.Add(Me.GroupBox5)
        Me.TabPrincipal.Location = New System.Drawing.Point(4, 22)
        Me.TabPrincipal.Name = "TabPrincipal"
        Me.TabPrincipal.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPrincipal.Size = New System.Drawing.Size(874, 521)
        Me.TabPrincipal.TabIndex = 0
        Me.TabPrincipal.Text = "PRINCIPAL"
        Me.TabPrincipal.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(805, 28)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(45, 60)
        Me.Button2.TabIndex = 42
        Me.ToolTip1.SetToolTip(Me.Button2, "Borrar todos los datos en pantalla")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Labelffriccion
        '
        Me.Labelffriccion.AutoSize = True
        Me.Labelffriccion.Location = New System.Drawing.Point(489, 153)
        Me.Labelffriccion.Name = "Labelffriccion"
        Me.Labelffriccion.Size = New System.Drawing.Size(0, 13)
        Me.Labelffriccion.TabIndex = 36
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TipoFlujo)
        Me.GroupBox3.Controls.Add(Me.Velocidad)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Reynolds)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Location = New System.Drawing.Point(59, 321)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(330, 99)
        Me.GroupBox3.TabIndex = 27
        Me.GroupBox3.TabStop = False
        '
        'TipoFlujo
        '
        Me.TipoFlujo.Location = New System.Drawing.Point(197, 69)
        Me.TipoFlujo.Name = "TipoFlujo"
        Me.TipoFlujo.Size = New System.Drawing.Size(98, 13)
        Me.TipoFlujo.TabIndex = 34
        '
        'Velocidad
        '
        Me.Velocidad.BackColor = System.Drawing.Color.LightBlue
        Me.Velocidad.Location = New System.Drawing.Point(86, 24)
        Me.Velocidad.Name = "Velocidad"
        Me.Velocidad.Size = New System.Drawing.Size(98, 20)
        Me.Velocidad.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.Velocidad, "Valor calculado para la velocidad en la tubería, en metros por segundo.")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(27, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Velocidad"
        '
        'Reynolds
        '
        Me.Reynolds.BackColor = System.Drawing.Color.LightBlue
        Me.Reynolds.Location = New System.Drawing.Point(86, 62)
        Me.Reynolds.Name = "Reynolds"
        Me.Reynolds.Size = New System.Drawing.Size(98, 20)
        Me.Reynolds.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.Reynolds, "Número de Reynolds. Adimensional")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(197, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 13)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "m/s"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(27, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 26)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Número de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reynolds"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Q)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Diametro)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.LabelQ)
        Me.GroupBox1.Controls.Add(Me.mm)
        Me.GroupBox1.Controls.Add(Me.Densidad)
        Me.GroupBox1.Controls.Add(Me.LabelDensidad)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(59, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(330, 293)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos Iniciales"
        '
        'ComboBox1
        '
        Me.ComboBox1.DisplayMember = "m3/h"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox1.Items.AddRange(New Object() {"m3/h", "l/s", "l/min", "ft3/min", "ft3/h", "US gallon/min"})
        Me.ComboBox1.Location = New System.Drawing.Point(188, 27)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(107, 21)
        Me.ComboBox1.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.ComboBox1, "Unidades de Caudal")
        '
        'Q
        '
        Me.Q.Location = New System.Drawing.Point(86, 27)
        Me.Q.Name = "Q"
        Me.Q.Size = New System.Drawing.Size(98, 20)
        Me.Q.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Q, "Caudal que circula en la tubería")
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(86, 62)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(209, 21)
        Me.Button1.TabIndex = 24
        Me.Button1.Text = "Base de datos de líquidos"
        Me.ToolTip1.SetToolTip(Me.Button1, "Pulsar para rellenar la Densidad y la Viscosidad a partir de la base de datos de " & _
                "líquidos")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Diametro
        '
        Me.Diametro.Location = New System.Drawing.Point(86, 254)
        Me.Diametro.Name = "Diametro"
        Me.Diametro.ReadOnly = True
        Me.Diametro.Size = New System.Drawing.Size(98, 20)
        Me.Diametro.TabIndex = 4
        Me.Diametro.Text = "35"
        Me.ToolTip1.SetToolTip(Me.Diametro, "Diámetro Interno de la tubería. Normalmente no coincidirá con el nominal. Verifi" & _
                "car con el catálogo del fabricante o la norma de tuberías.")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(31, 250)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 26)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Diámetro" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interior"
        '
        'LabelQ
        '
        Me.LabelQ.AutoSize = True
        Me.LabelQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQ.Location = New System.Drawing.Point(34, 30)
        Me.LabelQ.Name = "LabelQ"
        Me.LabelQ.Size = New System.Drawing.Size(40, 13)
        Me.LabelQ.TabIndex = 5
        Me.LabelQ.Text = "Caudal"
        '
        'mm
        '
        Me.mm.AutoSize = True
        Me.mm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mm.Location = New System.Drawing.Point(197, 257)
        Me.mm.Name = "mm"
        Me.mm.Size = New System.Drawing.Size(23, 13)
        Me.mm.TabIndex = 23
        Me.mm.Text = "mm"
        '
        'Densidad
        '
        Me.Densidad.Location = New System.Drawing.Point(86, 100)
        Me.Densidad.Name = "Densidad"
        Me.Densidad.Size = New System.Drawing.Size(98, 20)
        Me.Densidad.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Densidad, "Densidad")
        '
        'LabelDensidad
        '
        Me.LabelDensidad.AutoSize = True
        Me.LabelDensidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDensidad.Location = New System.Drawing.Point(20, 103)
        Me.LabelDensidad.Name = "LabelDensidad"
        Me.LabelDensidad.Size = New System.Drawing.Size(52, 13)
        Me.LabelDensidad.TabIndex = 11
        Me.LabelDensidad.Text = "Densidad"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"kg/m3", "g/ml", "lb/ft3", "lb/in3"})
        Me.ComboBox2.Location = New System.Drawing.Point(190, 100)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(105, 21)
        Me.ComboBox2.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.ComboBox2, "Unidades de Densidad")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.ViscosidadDinamica)
        Me.GroupBox2.Controls.Add(Me.UdsViscosidadDinamica)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(23, 138)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(291, 102)
        Me.GroupBox2.TabIndex = 26
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Viscosidad Dinámica"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(63, 52)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(209, 35)
        Me.Button4.TabIndex = 25
        Me.Button4.Text = "Calcular a partir de Viscosidad Cinemática"
        Me.ToolTip1.SetToolTip(Me.Button4, "Pulsar, si lo que se conoce es la Viscosidad Cinemática. ")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ViscosidadDinamica
        '
        Me.ViscosidadDinamica.Location = New System.Drawing.Point(63, 21)
        Me.ViscosidadDinamica.Name = "ViscosidadDinamica"
        Me.ViscosidadDinamica.Size = New System.Drawing.Size(98, 20)
        Me.ViscosidadDinamica.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.ViscosidadDinamica, "Valor de la Viscosidad Dinámica. Si en lugar de la Viscosidad Dinámica se conoce " & _
                "la Viscosidad Cinemática, utilizar el botón de abajo.")
        '
        'UdsViscosidadDinamica
        '
        Me.UdsViscosidadDinamica.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UdsViscosidadDinamica.FormattingEnabled = True
        Me.UdsViscosidadDinamica.Items.AddRange(New Object() {"Pa·s", "cp", "poise"})
        Me.UdsViscosidadDinamica.Location = New System.Drawing.Point(167, 20)
        Me.UdsViscosidadDinamica.Name = "UdsViscosidadDinamica"
        Me.UdsViscosidadDinamica.Size = New System.Drawing.Size(105, 21)
        Me.UdsViscosidadDinamica.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.UdsViscosidadDinamica, "Unidades para la Viscosidad Dinámica")
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button6)
        Me.GroupBox4.Controls.Add(Me.FactorFriccion)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Rugosidad)
        Me.GroupBox4.Controls.Add(Me.LabelRugosidad)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Location = New System.Drawing.Point(433, 22)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(366, 132)
        Me.GroupBox4.TabIndex = 40
        Me.GroupBox4.TabStop = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(54, 23)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(187, 24)
        Me.Button6.TabIndex = 35
        Me.Button6.Text = "Ver tabla de rugosidades"
        Me.ToolTip1.SetToolTip(Me.Button6, "Pulsar para obtener la rugosidad en base a la tabla de materiales disponible.")
        Me.Button6.UseVisualStyleBackColor = True
        '
        'FactorFriccion
        '
        Me.FactorFriccion.BackColor = System.Drawing.Color.LightBlue
        Me.FactorFriccion.Location = New System.Drawing.Point(141, 93)
        Me.FactorFriccion.Name = "FactorFriccion"
        Me.FactorFriccion.Size = New System.Drawing.Size(95, 20)
        Me.FactorFriccion.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.FactorFriccion, "Resultado obtenido para el Factor de Fricción")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(35, 100)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(92, 13)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Factor de Fricción"
        '
        'Rugosidad
        '
        Me.Rugosidad.Location = New System.Drawing.Point(141, 58)
        Me.Rugosidad.Name = "Rugosidad"
        Me.Rugosidad.Size = New System.Drawing.Size(95, 20)
        Me.Rugosidad.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Rugosidad, "Valor de la Rugosidad en milímetros")
        '
        'LabelRugosidad
        '
        Me.LabelRugosidad.AutoSize = True
        Me.LabelRugosidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRugosidad.Location = New System.Drawing.Point(69, 61)
        Me.LabelRugosidad.Name = "LabelRugosidad"
        Me.LabelRugosidad.Size = New System.Drawing.Size(58, 13)
        Me.LabelRugosidad.TabIndex = 26
        Me.LabelRugosidad.Text = "Rugosidad"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(250, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "mm"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.ComboBox3)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.UdsPresion)
        Me.GroupBox5.Controls.Add(Me.Longitud)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(433, 160)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(366, 260)
        Me.GroupBox5.TabIndex = 41
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Pérdida de carga en tramos rectos"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(249, 185)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 13)
        Me.Label14.TabIndex = 45
        Me.Label14.Text = "m"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(33, 152)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(195, 13)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "Pérdida de carga total en tramos rectos:"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightBlue
        Me.Label6.Location = New System.Drawing.Point(142, 178)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 20)
        Me.Label6.TabIndex = 43
        Me.ToolTip1.SetToolTip(Me.Label6, "Pérdida de carga, expresada en metros, para la longitud de tramos rectos de tube" & _
                "ría indicada en el campo ""Longitud""")
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(249, 48)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(15, 13)
        Me.Label31.TabIndex = 42
        Me.Label31.Text = "m"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(334, 69)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 13)
        Me.Label12.TabIndex = 40
        Me.Label12.Text = "/  m"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightBlue
        Me.Label8.Location = New System.Drawing.Point(142, 204)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(95, 20)
        Me.Label8.TabIndex = 39
        Me.ToolTip1.SetToolTip(Me.Label8, "Pérdida de carga, expresada en diferentes unidades de presión, para la longitud " & _
                "de tramos rectos de tubería indicada en el campo ""Longitud""")
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.LightBlue
        Me.Label30.Location = New System.Drawing.Point(141, 46)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(95, 20)
        Me.Label30.TabIndex = 41
        Me.ToolTip1.SetToolTip(Me.Label30, resources.GetString("Label30.ToolTip"))
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(30, 204)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(103, 13)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "Pérdida de carga (1)"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"bar", "psi", "kPa", "MPa", "kgf/cm2", "mmHg", "atm", "mH2O", "ftH2O", "cmHg", "inHg", "Pa", "mmH2O", "mbar"})
        Me.ComboBox3.Location = New System.Drawing.Point(243, 204)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(83, 21)
        Me.ComboBox3.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.ComboBox3, "Unidades de Presión para la pérdida de carga total en tramos rectos de tubería.")
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.LightBlue
        Me.Label9.Location = New System.Drawing.Point(141, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 20)
        Me.Label9.TabIndex = 36
        Me.ToolTip1.SetToolTip(Me.Label9, "Pérdida de carga en diferentes unidades seleccionables con el desplegable de la " & _
                "derecha.")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(35, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(138, 13)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Pérdida de carga por metro:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(247, 105)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(15, 13)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "m"
        '
        'UdsPresion
        '
        Me.UdsPresion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UdsPresion.FormattingEnabled = True
        Me.UdsPresion.Items.AddRange(New Object() {"bar", "psi", "kPa", "MPa", "kgf/cm2", "mmHg", "atm", "mH2O", "ftH2O", "cmHg", "inHg", "Pa", "mmH2O", "mbar"})
        Me.UdsPresion.Location = New System.Drawing.Point(245, 66)
        Me.UdsPresion.Name = "UdsPresion"
        Me.UdsPresion.Size = New System.Drawing.Size(83, 21)
        Me.UdsPresion.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.UdsPresion, "Unidades para la Pérdida de Carga por metro de tramo recto de tubería.")
        '
        'Longitud
        '
        Me.Longitud.Location = New System.Drawing.Point(142, 98)
        Me.Longitud.Name = "Longitud"
        Me.Longitud.Size = New System.Drawing.Size(95, 20)
        Me.Longitud.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.Longitud, "Longitud de los tramos rectos de tubería.")
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(44, 98)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(89, 13)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "Longitud Tubería"
        '
        'Tabs
        '
        Me.Tabs.Controls.Add(Me.TabPrincipal)
        Me.Tabs.Controls.Add(Me.Accesorios)
        Me.Tabs.Controls.Add(Me.TabPage3)
        Me.Tabs.Controls.Add(Me.Graficas)
        Me.Tabs.Controls.Add(Me.Bomba)
        Me.Tabs.Controls.Add(Me.TabPage1)
        Me.Tabs.Controls.Add(Me.TabPage6)
        Me.Tabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tabs.Location = New System.Drawing.Point(0, 0)
        Me.Tabs.Name = "Tabs"
        Me.Tabs.SelectedIndex = 0
        Me.Tabs.Size = New System.Drawing.Size(882, 547)
        Me.Tabs.TabIndex = 25
        '
        'Bomba
        '
        Me.Bomba.Controls.Add(Me.BombaUdsCaudal)
        Me.Bomba.Controls.Add(Me.TextBox3)
        Me.Bomba.Controls.Add(Me.Label40)
        Me.Bomba.Controls.Add(Me.Label39)
        Me.Bomba.Controls.Add(Me.TextBox2)
        Me.Bomba.Controls.Add(Me.CheckBoxBombaRectos)
        Me.Bomba.Controls.Add(Me.CheckBox1)
        Me.Bomba.Controls.Add(Me.Label38)
        Me.Bomba.Controls.Add(Me.Label37)
        Me.Bomba.Controls.Add(Me.Label36)
        Me.Bomba.Controls.Add(Me.Y4)
        Me.Bomba.Controls.Add(Me.X4)
        Me.Bomba.Controls.Add(Me.Y3)
        Me.Bomba.Controls.Add(Me.X3)
        Me.Bomba.Controls.Add(Me.Y2)
        Me.Bomba.Controls.Add(Me.X2)
        Me.Bomba.Controls.Add(Me.Y1)
        Me.Bomba.Controls.Add(Me.X1)
        Me.Bomba.Controls.Add(Me.Y0)
        Me.Bomba.Controls.Add(Me.X0)
        Me.Bomba.Controls.Add(Me.Label29)
        Me.Bomba.Controls.Add(Me.CheckBoxBombaDesnivel)
        Me.Bomba.Controls.Add(Me.CheckBoxBombaAccesorios)
        Me.Bomba.Controls.Add(Me.Label35)
        Me.Bomba.Controls.Add(Me.Label34)
        Me.Bomba.Controls.Add(Me.Label33)
        Me.Bomba.Controls.Add(Me.Label32)
        Me.Bomba.Controls.Add(Me.GraficoBombaHmax)
        Me.Bomba.Controls.Add(Me.GraficoBombaHmin)
        Me.Bomba.Controls.Add(Me.GraficoBombaQMax)
        Me.Bomba.Controls.Add(Me.GraficoBombaQMin)
        Me.Bomba.Controls.Add(Me.Button3)
        Me.Bomba.Controls.Add(Me.Label28)
        Me.Bomba.Location = New System.Drawing.Point(4, 22)
        Me.Bomba.Name = "Bomba"
        Me.Bomba.Size = New System.Drawing.Size(874, 521)
        Me.Bomba.TabIndex = 8
        Me.Bomba.Text = " BOMBA"
        Me.Bomba.UseVisualStyleBackColor = True
        '
        'BombaUdsCaudal
        '
        Me.BombaUdsCaudal.AutoSize = True
        Me.BombaUdsCaudal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BombaUdsCaudal.Location = New System.Drawing.Point(140, 47)
        Me.BombaUdsCaudal.Name = "BombaUdsCaudal"
        Me.BombaUdsCaudal.Size = New System.Drawing.Size(52, 13)
        Me.BombaUdsCaudal.TabIndex = 73
        Me.BombaUdsCaudal.Text = "Label41"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(201, 244)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(270, 20)
        Me.TextBox3.TabIndex = 72
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(150, 244)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(45, 13)
        Me.Label40.TabIndex = 71
        Me.Label40.Text = "FECHA:"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(38, 216)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(157, 13)
        Me.Label39.TabIndex = 70
        Me.Label39.Text = "ENCABEZADO DEL GRÁFICO:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(201, 213)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(270, 20)
        Me.TextBox2.TabIndex = 69
        Me.TextBox2.Text = "CURVA DE LA BOMBA - CURVA DEL SISTEMA"
        '
        'CheckBoxBombaRectos
        '
        Me.CheckBoxBombaRectos.AutoSize = True
        Me.CheckBoxBombaRectos.Location = New System.Drawing.Point(518, 321)
        Me.CheckBoxBombaRectos.Name = "CheckBoxBombaRectos"
        Me.CheckBoxBombaRectos.Size = New System.Drawing.Size(98, 17)
        Me.CheckBoxBombaRectos.TabIndex = 68
        Me.CheckBoxBombaRectos.Text = "Tramos Rectos"
        Me.CheckBoxBombaRectos.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(336, 38)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 17)
        Me.CheckBox1.TabIndex = 66
        Me.CheckBox1.Text = "Escalas de ejes automática"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(737, 33)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label38.Size = New System.Drawing.Size(21, 13)
        Me.Label38.TabIndex = 65
        Me.Label38.Text = "(m)"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(726, 33)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label37.Size = New System.Drawing.Size(15, 13)
        Me.Label37.TabIndex = 64
        Me.Label37.Text = "H"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(627, 33)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label36.Size = New System.Drawing.Size(50, 13)
        Me.Label36.TabIndex = 63
        Me.Label36.Text = "CAUDAL"
        '
        'Y4
        '
        Me.Y4.Location = New System.Drawing.Point(714, 156)
        Me.Y4.Name = "Y4"
        Me.Y4.Size = New System.Drawing.Size(92, 20)
        Me.Y4.TabIndex = 62
        Me.Y4.Text = "3"
        Me.Y4.Visible = False
        '
        'X4
        '
        Me.X4.Location = New System.Drawing.Point(616, 156)
        Me.X4.Name = "X4"
        Me.X4.Size = New System.Drawing.Size(92, 20)
        Me.X4.TabIndex = 61
        Me.X4.Text = "3"
        Me.X4.Visible = False
        '
        'Y3
        '
        Me.Y3.Location = New System.Drawing.Point(714, 130)
        Me.Y3.Name = "Y3"
        Me.Y3.Size = New System.Drawing.Size(92, 20)
        Me.Y3.TabIndex = 60
        Me.Y3.Text = "3"
        Me.Y3.Visible = False
        '
        'X3
        '
        Me.X3.Location = New System.Drawing.Point(616, 130)
        Me.X3.Name = "X3"
        Me.X3.Size = New System.Drawing.Size(92, 20)
        Me.X3.TabIndex = 59
        Me.X3.Text = "3"
        Me.X3.Visible = False
        '
        'Y2
        '
        Me.Y2.Location = New System.Drawing.Point(714, 103)
        Me.Y2.Name = "Y2"
        Me.Y2.Size = New System.Drawing.Size(92, 20)
        Me.Y2.TabIndex = 58
        '
        'X2
        '
        Me.X2.Location = New System.Drawing.Point(616, 103)
        Me.X2.Name = "X2"
        Me.X2.Size = New System.Drawing.Size(92, 20)
        Me.X2.TabIndex = 57
        '
        'Y1
        '
        Me.Y1.Location = New System.Drawing.Point(714, 77)
        Me.Y1.Name = "Y1"
        Me.Y1.Size = New System.Drawing.Size(92, 20)
        Me.Y1.TabIndex = 56
        '
        'X1
        '
        Me.X1.Location = New System.Drawing.Point(616, 77)
        Me.X1.Name = "X1"
        Me.X1.Size = New System.Drawing.Size(92, 20)
        Me.X1.TabIndex = 55
        '
        'Y0
        '
        Me.Y0.Location = New System.Drawing.Point(714, 51)
        Me.Y0.Name = "Y0"
        Me.Y0.Size = New System.Drawing.Size(92, 20)
        Me.Y0.TabIndex = 54
        '
        'X0
        '
        Me.X0.Location = New System.Drawing.Point(616, 51)
        Me.X0.Name = "X0"
        Me.X0.Size = New System.Drawing.Size(92, 20)
        Me.X0.TabIndex = 53
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(36, 302)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(467, 13)
        Me.Label29.TabIndex = 52
        Me.Label29.Text = "Además de la pérdida de carga total (Reresentada como ""Curva del Sistema""), most" & _
            "rar curvas de:"
        '
        'CheckBoxBombaDesnivel
        '
        Me.CheckBoxBombaDesnivel.AutoSize = True
        Me.CheckBoxBombaDesnivel.Location = New System.Drawing.Point(518, 367)
        Me.CheckBoxBombaDesnivel.Name = "CheckBoxBombaDesnivel"
        Me.CheckBoxBombaDesnivel.Size = New System.Drawing.Size(67, 17)
        Me.CheckBoxBombaDesnivel.TabIndex = 51
        Me.CheckBoxBombaDesnivel.Text = "Desnivel"
        Me.CheckBoxBombaDesnivel.UseVisualStyleBackColor = True
        '
        'CheckBoxBombaAccesorios
        '
        Me.CheckBoxBombaAccesorios.AutoSize = True
        Me.CheckBoxBombaAccesorios.Location = New System.Drawing.Point(518, 344)
        Me.CheckBoxBombaAccesorios.Name = "CheckBoxBombaAccesorios"
        Me.CheckBoxBombaAccesorios.Size = New System.Drawing.Size(78, 17)
        Me.CheckBoxBombaAccesorios.TabIndex = 50
        Me.CheckBoxBombaAccesorios.Text = "Accesorios"
        Me.CheckBoxBombaAccesorios.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(481, 58)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(33, 13)
        Me.Label35.TabIndex = 49
        Me.Label35.Text = "MAX."
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(399, 58)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(30, 13)
        Me.Label34.TabIndex = 48
        Me.Label34.Text = "MIN."
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(333, 103)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(50, 13)
        Me.Label33.TabIndex = 47
        Me.Label33.Text = "ALTURA"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(333, 77)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(50, 13)
        Me.Label32.TabIndex = 46
        Me.Label32.Text = "CAUDAL"
        '
        'GraficoBombaHmax
        '
        Me.GraficoBombaHmax.Location = New System.Drawing.Point(462, 100)
        Me.GraficoBombaHmax.Name = "GraficoBombaHmax"
        Me.GraficoBombaHmax.Size = New System.Drawing.Size(70, 20)
        Me.GraficoBombaHmax.TabIndex = 45
        '
        'GraficoBombaHmin
        '
        Me.GraficoBombaHmin.Location = New System.Drawing.Point(389, 100)
        Me.GraficoBombaHmin.Name = "GraficoBombaHmin"
        Me.GraficoBombaHmin.Size = New System.Drawing.Size(67, 20)
        Me.GraficoBombaHmin.TabIndex = 44
        '
        'GraficoBombaQMax
        '
        Me.GraficoBombaQMax.Location = New System.Drawing.Point(462, 74)
        Me.GraficoBombaQMax.Name = "GraficoBombaQMax"
        Me.GraficoBombaQMax.Size = New System.Drawing.Size(70, 20)
        Me.GraficoBombaQMax.TabIndex = 43
        '
        'GraficoBombaQMin
        '
        Me.GraficoBombaQMin.Location = New System.Drawing.Point(389, 74)
        Me.GraficoBombaQMin.Name = "GraficoBombaQMin"
        Me.GraficoBombaQMin.Size = New System.Drawing.Size(67, 20)
        Me.GraficoBombaQMin.TabIndex = 42
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(726, 321)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(98, 40)
        Me.Button3.TabIndex = 41
        Me.Button3.Text = "Ver Curva"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(22, 47)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(106, 13)
        Me.Label28.TabIndex = 10
        Me.Label28.Text = "Unidades de Caudal:"
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.RichTextBox11)
        Me.TabPage1.Controls.Add(Me.RichTextBox9)
        Me.TabPage1.Controls.Add(Me.RichTextBox8)
        Me.TabPage1.Controls.Add(Me.RichTextBox7)
        Me.TabPage1.Controls.Add(Me.RichTextBox6)
        Me.TabPage1.Controls.Add(Me.RichTextBox5)
        Me.TabPage1.Controls.Add(Me.RichTextBox4)
        Me.TabPage1.Controls.Add(Me.RichTextBox3)
        Me.TabPage1.Controls.Add(Me.RichTextBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(874, 521)
        Me.TabPage1.TabIndex = 7
        Me.TabPage1.Text = "Ayuda"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'RichTextBox11
        '
        Me.RichTextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox11.Location = New System.Drawing.Point(19, 32)
        Me.RichTextBox11.Name = "RichTextBox11"
        Me.RichTextBox11.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox11.Size = New System.Drawing.Size(802, 66)
        Me.RichTextBox11.TabIndex = 9
        Me.RichTextBox11.Text = resources.GetString("RichTextBox11.Text")
        '
        'RichTextBox9
        '
        Me.RichTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox9.Location = New System.Drawing.Point(19, 450)
        Me.RichTextBox9.Name = "RichTextBox9"
        Me.RichTextBox9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox9.Size = New System.Drawing.Size(270, 19)
        Me.RichTextBox9.TabIndex = 7
        Me.RichTextBox9.Text = "GRÁFICAS"
        '
        'RichTextBox8
        '
        Me.RichTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox8.Location = New System.Drawing.Point(19, 361)
        Me.RichTextBox8.Name = "RichTextBox8"
        Me.RichTextBox8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox8.Size = New System.Drawing.Size(785, 79)
        Me.RichTextBox8.TabIndex = 6
        Me.RichTextBox8.Text = resources.GetString("RichTextBox8.Text")
        '
        'RichTextBox7
        '
        Me.RichTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox7.Location = New System.Drawing.Point(19, 336)
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox7.Size = New System.Drawing.Size(270, 19)
        Me.RichTextBox7.TabIndex = 5
        Me.RichTextBox7.Text = "DESNIVEL"
        '
        'RichTextBox6
        '
        Me.RichTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox6.Location = New System.Drawing.Point(19, 272)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox6.Size = New System.Drawing.Size(785, 58)
        Me.RichTextBox6.TabIndex = 4
        Me.RichTextBox6.Text = "Se permite la introducción de accesorios (válvulas, codos, reducciones, Tes, etc." & _
            "..) y se obtiene la pérdida de carga asociada a los mismos."
        '
        'RichTextBox5
        '
        Me.RichTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox5.Location = New System.Drawing.Point(19, 247)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox5.Size = New System.Drawing.Size(270, 19)
        Me.RichTextBox5.TabIndex = 3
        Me.RichTextBox5.Text = "ACCESORIOS"
        '
        'RichTextBox4
        '
        Me.RichTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox4.Location = New System.Drawing.Point(19, 151)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox4.Size = New System.Drawing.Size(270, 19)
        Me.RichTextBox4.TabIndex = 2
        Me.RichTextBox4.Text = "PRINCIPAL"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox3.Location = New System.Drawing.Point(19, 176)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox3.Size = New System.Drawing.Size(785, 56)
        Me.RichTextBox3.TabIndex = 1
        Me.RichTextBox3.Text = resources.GetString("RichTextBox3.Text")
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(19, 475)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox2.Size = New System.Drawing.Size(785, 100)
        Me.RichTextBox2.TabIndex = 0
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 500
        '
        'L_Flow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(882, 547)
        Me.Controls.Add(Me.Tabs)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "L_Flow"
        Me.Text = "L Flow"
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.Graficas.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Accesorios.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPrincipal.ResumeLayout(False)
        Me.TabPrincipal.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Tabs.ResumeLayout(False)
        Me.Bomba.ResumeLayout(False)
        Me.Bomba.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Graficas As System.Windows.Forms.TabPage
    Friend WithEvents Button_Viscosidad As System.Windows.Forms.Button
    Friend WithEvents Button_Rugosidad As System.Windows.Forms.Button
    Friend WithEvents Button_Caudal As System.Windows.Forms.Button
    Friend WithEvents Button_Diametro As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PC_TOTAL_m As System.Windows.Forms.Label
    Friend WithEvents PC_TOTAL As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents PCdesnivel As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Elevacion As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Accesorios As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PCargaAccesorios As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents BotonNuevoAccesorio As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Descripcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FactorK As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PerdidaCarga As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPrincipal As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Labelffriccion As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TipoFlujo As System.Windows.Forms.Label
    Friend WithEvents Velocidad As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Reynolds As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Q As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Diametro As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelQ As System.Windows.Forms.Label
    Friend WithEvents mm As System.Windows.Forms.Label
    Friend WithEvents Densidad As System.Windows.Forms.TextBox
    Friend WithEvents LabelDensidad As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ViscosidadDinamica As System.Windows.Forms.TextBox
    Friend WithEvents UdsViscosidadDinamica As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents FactorFriccion As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Rugosidad As System.Windows.Forms.TextBox
    Friend WithEvents LabelRugosidad As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents UdsPresion As System.Windows.Forms.ComboBox
    Friend WithEvents Longitud As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Tabs As System.Windows.Forms.TabControl
    Friend WithEvents Bomba As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Y4 As System.Windows.Forms.TextBox
    Friend WithEvents X4 As System.Windows.Forms.TextBox
    Friend WithEvents Y3 As System.Windows.Forms.TextBox
    Friend WithEvents X3 As System.Windows.Forms.TextBox
    Friend WithEvents Y2 As System.Windows.Forms.TextBox
    Friend WithEvents X2 As System.Windows.Forms.TextBox
    Friend WithEvents Y1 As System.Windows.Forms.TextBox
    Friend WithEvents X1 As System.Windows.Forms.TextBox
    Friend WithEvents Y0 As System.Windows.Forms.TextBox
    Friend WithEvents X0 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxBombaDesnivel As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBombaAccesorios As System.Windows.Forms.CheckBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents GraficoBombaHmax As System.Windows.Forms.TextBox
    Friend WithEvents GraficoBombaHmin As System.Windows.Forms.TextBox
    Friend WithEvents GraficoBombaQMax As System.Windows.Forms.TextBox
    Friend WithEvents GraficoBombaQMin As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox11 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox9 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox8 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox7 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox6 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
