<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class L_Flow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(L_Flow))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.TabPage6 = New System.Windows.Forms.TabPage()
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
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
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
        Me.TabPage6.Controls.Add(Me.Label29)
        Me.TabPage6.Controls.Add(Me.Label25)
        Me.TabPage6.Controls.Add(Me.Label26)
        Me.TabPage6.Controls.Add(Me.Label27)
        Me.TabPage6.Controls.Add(Me.RichTextBox1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(874, 521)
        Me.TabPage6.TabIndex = 6
        Me.TabPage6.Text = "About..."
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Trebuchet MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(122, 185)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(82, 31)
        Me.Label25.TabIndex = 26
        Me.Label25.Text = "L Flow"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Trebuchet MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(724, 49)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(118, 31)
        Me.Label26.TabIndex = 25
        Me.Label26.Text = "Tools"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Trebuchet MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label27.Location = New System.Drawing.Point(558, 49)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(169, 31)
        Me.Label27.TabIndex = 24
        Me.Label27.Text = "Engineering"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(114, 322)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(585, 83)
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
        Me.Graficas.Text = "GRAPHS"
        Me.Graficas.UseVisualStyleBackColor = True
        '
        'Button_Viscosidad
        '
        Me.Button_Viscosidad.Location = New System.Drawing.Point(464, 245)
        Me.Button_Viscosidad.Name = "Button_Viscosidad"
        Me.Button_Viscosidad.Size = New System.Drawing.Size(176, 60)
        Me.Button_Viscosidad.TabIndex = 53
        Me.Button_Viscosidad.Text = "Pressure Drop - Viscosity"
        Me.ToolTip1.SetToolTip(Me.Button_Viscosidad, "Pressure Drop VS Dynamic Viscosity.")
        Me.Button_Viscosidad.UseVisualStyleBackColor = True
        '
        'Button_Rugosidad
        '
        Me.Button_Rugosidad.Location = New System.Drawing.Point(464, 151)
        Me.Button_Rugosidad.Name = "Button_Rugosidad"
        Me.Button_Rugosidad.Size = New System.Drawing.Size(176, 60)
        Me.Button_Rugosidad.TabIndex = 52
        Me.Button_Rugosidad.Text = "Pressure Drop - Rugosity"
        Me.ToolTip1.SetToolTip(Me.Button_Rugosidad, "Pressure Drop VS Material Rugosity")
        Me.Button_Rugosidad.UseVisualStyleBackColor = True
        '
        'Button_Caudal
        '
        Me.Button_Caudal.Location = New System.Drawing.Point(224, 245)
        Me.Button_Caudal.Name = "Button_Caudal"
        Me.Button_Caudal.Size = New System.Drawing.Size(176, 60)
        Me.Button_Caudal.TabIndex = 51
        Me.Button_Caudal.Text = "Pressure Drop - Flow Rate"
        Me.ToolTip1.SetToolTip(Me.Button_Caudal, "Pressure Drop VS Flow Rate")
        Me.Button_Caudal.UseVisualStyleBackColor = True
        '
        'Button_Diametro
        '
        Me.Button_Diametro.Enabled = False
        Me.Button_Diametro.Location = New System.Drawing.Point(224, 151)
        Me.Button_Diametro.Name = "Button_Diametro"
        Me.Button_Diametro.Size = New System.Drawing.Size(176, 60)
        Me.Button_Diametro.TabIndex = 50
        Me.Button_Diametro.Text = "Pressure Drop - Diameter"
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
        Me.TabPage3.Text = "ELEVATION"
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
        Me.GroupBox8.Text = "TOTAL PRESSURE DROP (Straight Lenghts + Fittings + Elevation)"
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
        Me.ToolTip1.SetToolTip(Me.PC_TOTAL_m, "TOTAL PRESSURE DROP. Including pressure drop in Straight Lenghts, Fittings and El" &
        "evation. In meters.")
        '
        'PC_TOTAL
        '
        Me.PC_TOTAL.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PC_TOTAL.Location = New System.Drawing.Point(141, 70)
        Me.PC_TOTAL.Name = "PC_TOTAL"
        Me.PC_TOTAL.Size = New System.Drawing.Size(98, 20)
        Me.PC_TOTAL.TabIndex = 39
        Me.ToolTip1.SetToolTip(Me.PC_TOTAL, "TOTAL PRESSURE DROP. Including pressure drop in Straight Lenghts, Fittings and El" &
        "evation. In pressure units.")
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
        Me.ToolTip1.SetToolTip(Me.ComboBox6, "Pressure Units")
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
        Me.GroupBox6.Text = "Differencial pressure due to pipe elevation"
        '
        'PCdesnivel
        '
        Me.PCdesnivel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PCdesnivel.Location = New System.Drawing.Point(141, 53)
        Me.PCdesnivel.Name = "PCdesnivel"
        Me.PCdesnivel.Size = New System.Drawing.Size(98, 20)
        Me.PCdesnivel.TabIndex = 39
        Me.PCdesnivel.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(28, 48)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(101, 26)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Differential Pressure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "due to elevation"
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
        Me.ToolTip1.SetToolTip(Me.ComboBox4, "Pressure units")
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
        Me.ToolTip1.SetToolTip(Me.Elevacion, "Difference between the elevation at the outlet and at the inlet. If the elevation" &
        " at the outlet " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is higher than at the inlet the value will be positive. O" &
        "therwise it will be negative.")
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(46, 26)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 13)
        Me.Label24.TabIndex = 26
        Me.Label24.Text = "Elevation ( h )"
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
        Me.Accesorios.Text = "FITTINGS"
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
        Me.GroupBox7.Text = "Pressure drop in valves and fittings"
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
        Me.Label22.Size = New System.Drawing.Size(120, 26)
        Me.Label22.TabIndex = 40
        Me.Label22.Text = "Pressure drop in valves " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and fittings (3)"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(140, 41)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(98, 20)
        Me.Label18.TabIndex = 39
        Me.ToolTip1.SetToolTip(Me.Label18, "Total pressure drop for fittings in pressure units")
        '
        'PCargaAccesorios
        '
        Me.PCargaAccesorios.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PCargaAccesorios.Enabled = False
        Me.PCargaAccesorios.Location = New System.Drawing.Point(140, 19)
        Me.PCargaAccesorios.Name = "PCargaAccesorios"
        Me.PCargaAccesorios.Size = New System.Drawing.Size(98, 20)
        Me.PCargaAccesorios.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.PCargaAccesorios, "Total Pressure drop in meters")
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
        Me.ToolTip1.SetToolTip(Me.ComboBox5, "Pressure Units")
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(209, 21)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(178, 22)
        Me.Button8.TabIndex = 4
        Me.Button8.Text = "Delete Fitting"
        Me.ToolTip1.SetToolTip(Me.Button8, "Delete the selected fitting")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'BotonNuevoAccesorio
        '
        Me.BotonNuevoAccesorio.Location = New System.Drawing.Point(21, 22)
        Me.BotonNuevoAccesorio.Name = "BotonNuevoAccesorio"
        Me.BotonNuevoAccesorio.Size = New System.Drawing.Size(176, 21)
        Me.BotonNuevoAccesorio.TabIndex = 1
        Me.BotonNuevoAccesorio.Text = "Add Fitting"
        Me.ToolTip1.SetToolTip(Me.BotonNuevoAccesorio, "Add a new fitting to the list")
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
        Me.Codigo.HeaderText = "Code"
        Me.Codigo.Name = "Codigo"
        Me.Codigo.ReadOnly = True
        Me.Codigo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Codigo.Width = 5
        '
        'Descripcion
        '
        Me.Descripcion.HeaderText = "Description (Optional)"
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.ReadOnly = True
        Me.Descripcion.Width = 460
        '
        'Cantidad
        '
        Me.Cantidad.HeaderText = "Qty"
        Me.Cantidad.Name = "Cantidad"
        Me.Cantidad.ReadOnly = True
        Me.Cantidad.Width = 50
        '
        'FactorK
        '
        Me.FactorK.HeaderText = "K Factor"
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
        Me.PerdidaCarga.HeaderText = "Pressure Drop (m)"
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
        Me.TabPrincipal.Text = "MAIN"
        Me.TabPrincipal.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(805, 28)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(45, 60)
        Me.Button2.TabIndex = 42
        Me.ToolTip1.SetToolTip(Me.Button2, "Delete all information to start a new calculation")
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
        Me.ToolTip1.SetToolTip(Me.Velocidad, "Velocity, in meters per second.")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(27, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Velocity"
        '
        'Reynolds
        '
        Me.Reynolds.BackColor = System.Drawing.Color.LightBlue
        Me.Reynolds.Location = New System.Drawing.Point(86, 62)
        Me.Reynolds.Name = "Reynolds"
        Me.Reynolds.Size = New System.Drawing.Size(98, 20)
        Me.Reynolds.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.Reynolds, "Reynolds Number. Dimensionless")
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
        Me.Label5.Size = New System.Drawing.Size(51, 26)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Reynolds" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Number"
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
        Me.GroupBox1.Text = "Main data"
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
        Me.ToolTip1.SetToolTip(Me.ComboBox1, "Flow Rate Units")
        '
        'Q
        '
        Me.Q.Location = New System.Drawing.Point(86, 27)
        Me.Q.Name = "Q"
        Me.Q.Size = New System.Drawing.Size(98, 20)
        Me.Q.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Q, "Flow Rate through the pipe")
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(86, 62)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(209, 21)
        Me.Button1.TabIndex = 24
        Me.Button1.Text = "Liquids Data Base"
        Me.ToolTip1.SetToolTip(Me.Button1, "Data Base of Liquids")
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
        Me.ToolTip1.SetToolTip(Me.Diametro, "Internal diameter of the pipe. Frequently it will not be equal to the nominal dia" &
        "meter. Check with manufacturer catalogue or pipe standard" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(31, 250)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 26)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Internal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Diameter"
        '
        'LabelQ
        '
        Me.LabelQ.AutoSize = True
        Me.LabelQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQ.Location = New System.Drawing.Point(34, 30)
        Me.LabelQ.Name = "LabelQ"
        Me.LabelQ.Size = New System.Drawing.Size(55, 13)
        Me.LabelQ.TabIndex = 5
        Me.LabelQ.Text = "Flow Rate"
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
        Me.ToolTip1.SetToolTip(Me.Densidad, "Density")
        '
        'LabelDensidad
        '
        Me.LabelDensidad.AutoSize = True
        Me.LabelDensidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDensidad.Location = New System.Drawing.Point(20, 103)
        Me.LabelDensidad.Name = "LabelDensidad"
        Me.LabelDensidad.Size = New System.Drawing.Size(42, 13)
        Me.LabelDensidad.TabIndex = 11
        Me.LabelDensidad.Text = "Density"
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
        Me.ToolTip1.SetToolTip(Me.ComboBox2, "Density Units")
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
        Me.GroupBox2.Text = "Dynamic Viscosity"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(63, 52)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(209, 35)
        Me.Button4.TabIndex = 25
        Me.Button4.Text = "Calculate from Cinematic Viscosity"
        Me.ToolTip1.SetToolTip(Me.Button4, "The Dynamic Viscosity will be calculated by entering the Kinematic Viscosity (Den" &
        "sity shall be entered first)")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ViscosidadDinamica
        '
        Me.ViscosidadDinamica.Location = New System.Drawing.Point(63, 21)
        Me.ViscosidadDinamica.Name = "ViscosidadDinamica"
        Me.ViscosidadDinamica.Size = New System.Drawing.Size(98, 20)
        Me.ViscosidadDinamica.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.ViscosidadDinamica, "Dynamic Viscosity. If instead of Dynamic Viscosity what is know is Kinematic Visc" &
        "osity, push the button below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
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
        Me.ToolTip1.SetToolTip(Me.UdsViscosidadDinamica, "Dynamic Viscosity Units")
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
        Me.Button6.Text = "Rugosity Table"
        Me.ToolTip1.SetToolTip(Me.Button6, "Table with rugosity of some materials.")
        Me.Button6.UseVisualStyleBackColor = True
        '
        'FactorFriccion
        '
        Me.FactorFriccion.BackColor = System.Drawing.Color.LightBlue
        Me.FactorFriccion.Location = New System.Drawing.Point(141, 93)
        Me.FactorFriccion.Name = "FactorFriccion"
        Me.FactorFriccion.Size = New System.Drawing.Size(95, 20)
        Me.FactorFriccion.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.FactorFriccion, "Friction Factor")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(35, 100)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 13)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Friction Factor"
        '
        'Rugosidad
        '
        Me.Rugosidad.Location = New System.Drawing.Point(141, 58)
        Me.Rugosidad.Name = "Rugosidad"
        Me.Rugosidad.Size = New System.Drawing.Size(95, 20)
        Me.Rugosidad.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Rugosidad, "Rugosity, millimeters")
        '
        'LabelRugosidad
        '
        Me.LabelRugosidad.AutoSize = True
        Me.LabelRugosidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRugosidad.Location = New System.Drawing.Point(69, 61)
        Me.LabelRugosidad.Name = "LabelRugosidad"
        Me.LabelRugosidad.Size = New System.Drawing.Size(48, 13)
        Me.LabelRugosidad.TabIndex = 26
        Me.LabelRugosidad.Text = "Rugosity"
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
        Me.GroupBox5.Text = "Pressure drop in straight lengths"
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
        Me.Label13.Size = New System.Drawing.Size(189, 13)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "Total pressure drop in Straight Lengths"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightBlue
        Me.Label6.Location = New System.Drawing.Point(142, 178)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 20)
        Me.Label6.TabIndex = 43
        Me.ToolTip1.SetToolTip(Me.Label6, "Pressure drop in meters")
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
        Me.ToolTip1.SetToolTip(Me.Label8, "Pressure drop, for the total straight pipe runs.")
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.LightBlue
        Me.Label30.Location = New System.Drawing.Point(141, 46)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(95, 20)
        Me.Label30.TabIndex = 41
        Me.ToolTip1.SetToolTip(Me.Label30, "Pressure drop per meter of straight length pipe. In meters. It does not include f" &
        "ittings, like valves, filters, elbows, etc... that shall be calculated in the FI" &
        "TTINGS tab.")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(30, 204)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 13)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "Pressure Drop (1)"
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
        Me.ToolTip1.SetToolTip(Me.ComboBox3, "Pressure drop units")
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.LightBlue
        Me.Label9.Location = New System.Drawing.Point(141, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 20)
        Me.Label9.TabIndex = 36
        Me.ToolTip1.SetToolTip(Me.Label9, "Pressure drop per meter")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(69, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(119, 13)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Pressure drop per meter"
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
        Me.ToolTip1.SetToolTip(Me.UdsPresion, "Units of pressure per meter.")
        '
        'Longitud
        '
        Me.Longitud.Location = New System.Drawing.Point(142, 98)
        Me.Longitud.Name = "Longitud"
        Me.Longitud.Size = New System.Drawing.Size(95, 20)
        Me.Longitud.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.Longitud, "Length of the straight pipe runs.")
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(33, 105)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(103, 13)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "Pipe length (straight)"
        '
        'Tabs
        '
        Me.Tabs.Controls.Add(Me.TabPrincipal)
        Me.Tabs.Controls.Add(Me.Accesorios)
        Me.Tabs.Controls.Add(Me.TabPage3)
        Me.Tabs.Controls.Add(Me.Graficas)
        Me.Tabs.Controls.Add(Me.TabPage6)
        Me.Tabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tabs.Location = New System.Drawing.Point(0, 0)
        Me.Tabs.Name = "Tabs"
        Me.Tabs.SelectedIndex = 0
        Me.Tabs.Size = New System.Drawing.Size(882, 547)
        Me.Tabs.TabIndex = 25
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 500
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(229, 173)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(470, 60)
        Me.Label29.TabIndex = 29
        Me.Label29.Text = "Software for pressure drop calculation for liquids in circular pipes"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(593, 83)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(205, 20)
        Me.TextBox1.TabIndex = 30
        Me.TextBox1.Text = "www.pipetools.example"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Graficas As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Accesorios As System.Windows.Forms.TabPage
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents BotonNuevoAccesorio As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TabPrincipal As System.Windows.Forms.TabPage
    Friend WithEvents Labelffriccion As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TipoFlujo As System.Windows.Forms.Label
    Friend WithEvents Velocidad As System.Windows.Forms.Label
    Friend WithEvents Diametro As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents mm As System.Windows.Forms.Label
    Friend WithEvents Reynolds As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelRugosidad As System.Windows.Forms.Label
    Friend WithEvents Rugosidad As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Q As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LabelQ As System.Windows.Forms.Label
    Friend WithEvents Densidad As System.Windows.Forms.TextBox
    Friend WithEvents LabelDensidad As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ViscosidadDinamica As System.Windows.Forms.TextBox
    Friend WithEvents UdsViscosidadDinamica As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents FactorFriccion As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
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
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button_Diametro As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents PCdesnivel As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Elevacion As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button_Caudal As System.Windows.Forms.Button
    Friend WithEvents Button_Rugosidad As System.Windows.Forms.Button
    Friend WithEvents Button_Viscosidad As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PCargaAccesorios As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents PC_TOTAL_m As System.Windows.Forms.Label
    Friend WithEvents PC_TOTAL As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Descripcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FactorK As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PerdidaCarga As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label

End Class
