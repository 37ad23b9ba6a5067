<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FicheroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NuevoFicheroJhiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbriFicheroJhiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TerminarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AyudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerAyudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.RegistrarProductoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AcercaDeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabINICIO = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.GroupBox_AJUSTES_INICIALES = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lbl_DESCRIPCION_DE_LA_HISTORIA = New System.Windows.Forms.Label()
        Me.lbl_AÑO_DE_CREACION = New System.Windows.Forms.Label()
        Me.lbl_VERSION = New System.Windows.Forms.Label()
        Me.lbl_GENERO = New System.Windows.Forms.Label()
        Me.lbl_TRAMA_DE_LA_HISTORIA = New System.Windows.Forms.Label()
        Me.lbl_LIBRERIAS = New System.Windows.Forms.Label()
        Me.lbl_AUTOR_DE_LA_AVENTURA = New System.Windows.Forms.Label()
        Me.lbl_TITULO_DE_LA_AVENTURA = New System.Windows.Forms.Label()
        Me.TabLOCALIDADES = New System.Windows.Forms.TabPage()
        Me.lbl_RUTA_DEL_GRAFICO = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox_GRAFICO_LOCALIDAD = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.lbl_DESCRIPCION_INICIAL = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.lbl_NOMBRE_DE_LA_LOCALIDAD = New System.Windows.Forms.Label()
        Me.lbl_LOCALIDADES = New System.Windows.Forms.Label()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.TabOBJETOS = New System.Windows.Forms.TabPage()
        Me.TabPSIs = New System.Windows.Forms.TabPage()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabINICIO.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox_AJUSTES_INICIALES.SuspendLayout()
        Me.TabLOCALIDADES.SuspendLayout()
        CType(Me.PictureBox_GRAFICO_LOCALIDAD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FicheroToolStripMenuItem, Me.AyudaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(992, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FicheroToolStripMenuItem
        '
        Me.FicheroToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoFicheroJhiToolStripMenuItem, Me.AbriFicheroJhiToolStripMenuItem, Me.ToolStripMenuItem2, Me.TerminarToolStripMenuItem})
        Me.FicheroToolStripMenuItem.Name = "FicheroToolStripMenuItem"
        Me.FicheroToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.FicheroToolStripMenuItem.Text = "&Fichero"
        '
        'NuevoFicheroJhiToolStripMenuItem
        '
        Me.NuevoFicheroJhiToolStripMenuItem.Name = "NuevoFicheroJhiToolStripMenuItem"
        Me.NuevoFicheroJhiToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.NuevoFicheroJhiToolStripMenuItem.Text = "&Nuevo Fichero Jhi"
        '
        'AbriFicheroJhiToolStripMenuItem
        '
        Me.AbriFicheroJhiToolStripMenuItem.Name = "AbriFicheroJhiToolStripMenuItem"
        Me.AbriFicheroJhiToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.AbriFicheroJhiToolStripMenuItem.Text = "&Abri Fichero Jhi"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(167, 6)
        '
        'TerminarToolStripMenuItem
        '
        Me.TerminarToolStripMenuItem.Name = "TerminarToolStripMenuItem"
        Me.TerminarToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.TerminarToolStripMenuItem.Text = "&Terminar"
        '
        'AyudaToolStripMenuItem
        '
        Me.AyudaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VerAyudaToolStripMenuItem, Me.ToolStripMenuItem1, Me.RegistrarProductoToolStripMenuItem, Me.ToolStripMenuItem3, Me.AcercaDeToolStripMenuItem})
        Me.AyudaToolStripMenuItem.Name = "AyudaToolStripMenuItem"
        Me.AyudaToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.AyudaToolStripMenuItem.Text = "&Ayuda"
        '
        'VerAyudaToolStripMenuItem
        '
        Me.VerAyudaToolStripMenuItem.Name = "VerAyudaToolStripMenuItem"
        Me.VerAyudaToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.VerAyudaToolStripMenuItem.Text = "&Ver Ayuda"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(180, 6)
        '
        'RegistrarProductoToolStripMenuItem
        '
        Me.RegistrarProductoToolStripMenuItem.Name = "RegistrarProductoToolStripMenuItem"
        Me.RegistrarProductoToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.RegistrarProductoToolStripMenuItem.Text = "&Registrar Producto"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(180, 6)
        '
        'AcercaDeToolStripMenuItem
        '
        Me.AcercaDeToolStripMenuItem.Name = "AcercaDeToolStripMenuItem"
        Me.AcercaDeToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.AcercaDeToolStripMenuItem.Text = "&Acerca de Sydeza"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.TabINICIO)
        Me.TabControl1.Controls.Add(Me.TabLOCALIDADES)
        Me.TabControl1.Controls.Add(Me.TabOBJETOS)
        Me.TabControl1.Controls.Add(Me.TabPSIs)
        Me.TabControl1.Location = New System.Drawing.Point(12, 27)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(980, 723)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.Visible = False
        '
        'TabINICIO
        '
        Me.TabINICIO.Controls.Add(Me.GroupBox5)
        Me.TabINICIO.Controls.Add(Me.GroupBox4)
        Me.TabINICIO.Controls.Add(Me.GroupBox3)
        Me.TabINICIO.Controls.Add(Me.GroupBox2)
        Me.TabINICIO.Controls.Add(Me.GroupBox1)
        Me.TabINICIO.Controls.Add(Me.GroupBox_AJUSTES_INICIALES)
        Me.TabINICIO.Location = New System.Drawing.Point(4, 25)
        Me.TabINICIO.Name = "TabINICIO"
        Me.TabINICIO.Padding = New System.Windows.Forms.Padding(3)
        Me.TabINICIO.Size = New System.Drawing.Size(972, 694)
        Me.TabINICIO.TabIndex = 0
        Me.TabINICIO.Text = "Inicio"
        Me.TabINICIO.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton2)
        Me.GroupBox5.Controls.Add(Me.RadioButton1)
        Me.GroupBox5.Location = New System.Drawing.Point(642, 545)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(299, 90)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Generar mapa:"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(42, 59)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(39, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "No"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(42, 28)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(36, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Sí"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton5)
        Me.GroupBox4.Controls.Add(Me.RadioButton6)
        Me.GroupBox4.Controls.Add(Me.RadioButton3)
        Me.GroupBox4.Controls.Add(Me.RadioButton4)
        Me.GroupBox4.Location = New System.Drawing.Point(642, 370)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(299, 169)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Test: "
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(42, 129)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(103, 17)
        Me.RadioButton5.TabIndex = 5
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Ambos anidados"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(42, 98)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(57, 17)
        Me.RadioButton6.TabIndex = 4
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Ambos"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(42, 65)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton3.TabIndex = 3
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Objetos"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(42, 34)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(82, 17)
        Me.RadioButton4.TabIndex = 2
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Localidades"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton7)
        Me.GroupBox3.Controls.Add(Me.RadioButton8)
        Me.GroupBox3.Location = New System.Drawing.Point(642, 254)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(299, 110)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Puntuación:"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(42, 68)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(39, 17)
        Me.RadioButton7.TabIndex = 3
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "No"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(42, 37)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(36, 17)
        Me.RadioButton8.TabIndex = 2
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "Sí"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton9)
        Me.GroupBox2.Controls.Add(Me.RadioButton10)
        Me.GroupBox2.Location = New System.Drawing.Point(642, 144)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(299, 103)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Mostrar Salidas:"
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(42, 66)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(39, 17)
        Me.RadioButton9.TabIndex = 3
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "No"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(42, 35)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(36, 17)
        Me.RadioButton10.TabIndex = 2
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "Sí"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton14)
        Me.GroupBox1.Controls.Add(Me.RadioButton11)
        Me.GroupBox1.Controls.Add(Me.RadioButton12)
        Me.GroupBox1.Location = New System.Drawing.Point(642, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(299, 128)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Descripción de localidades:"
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(42, 96)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton14.TabIndex = 4
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "Abreviada"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(42, 61)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(69, 17)
        Me.RadioButton11.TabIndex = 3
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "Completa"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(42, 26)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(58, 17)
        Me.RadioButton12.TabIndex = 2
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "Normal"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'GroupBox_AJUSTES_INICIALES
        '
        Me.GroupBox_AJUSTES_INICIALES.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.Button1)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.TextBox8)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.TextBox7)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.TextBox6)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.TextBox5)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.TextBox4)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.TextBox2)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.TextBox1)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.lbl_DESCRIPCION_DE_LA_HISTORIA)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.lbl_AÑO_DE_CREACION)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.lbl_VERSION)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.lbl_GENERO)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.lbl_TRAMA_DE_LA_HISTORIA)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.lbl_LIBRERIAS)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.lbl_AUTOR_DE_LA_AVENTURA)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.lbl_TITULO_DE_LA_AVENTURA)
        Me.GroupBox_AJUSTES_INICIALES.Location = New System.Drawing.Point(6, 10)
        Me.GroupBox_AJUSTES_INICIALES.Name = "GroupBox_AJUSTES_INICIALES"
        Me.GroupBox_AJUSTES_INICIALES.Size = New System.Drawing.Size(610, 673)
        Me.GroupBox_AJUSTES_INICIALES.TabIndex = 0
        Me.GroupBox_AJUSTES_INICIALES.TabStop = False
        Me.GroupBox_AJUSTES_INICIALES.Text = "Ajustes iniciales:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(131, 105)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(452, 23)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "Librerías ... "
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(19, 162)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(564, 130)
        Me.TextBox8.TabIndex = 15
        '
        'TextBox7
        '
        Me.TextBox7.Enabled = False
        Me.TextBox7.Location = New System.Drawing.Point(19, 484)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(564, 149)
        Me.TextBox7.TabIndex = 14
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(131, 401)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(62, 20)
        Me.TextBox6.TabIndex = 13
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(131, 360)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(134, 20)
        Me.TextBox5.TabIndex = 12
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(131, 318)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(452, 20)
        Me.TextBox4.TabIndex = 11
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(131, 70)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(452, 20)
        Me.TextBox2.TabIndex = 9
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(131, 34)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(452, 20)
        Me.TextBox1.TabIndex = 8
        '
        'lbl_DESCRIPCION_DE_LA_HISTORIA
        '
        Me.lbl_DESCRIPCION_DE_LA_HISTORIA.AutoSize = True
        Me.lbl_DESCRIPCION_DE_LA_HISTORIA.Location = New System.Drawing.Point(16, 452)
        Me.lbl_DESCRIPCION_DE_LA_HISTORIA.Name = "lbl_DESCRIPCION_DE_LA_HISTORIA"
        Me.lbl_DESCRIPCION_DE_LA_HISTORIA.Size = New System.Drawing.Size(128, 13)
        Me.lbl_DESCRIPCION_DE_LA_HISTORIA.TabIndex = 7
        Me.lbl_DESCRIPCION_DE_LA_HISTORIA.Text = "Descripción de la historia:"
        '
        'lbl_AÑO_DE_CREACION
        '
        Me.lbl_AÑO_DE_CREACION.AutoSize = True
        Me.lbl_AÑO_DE_CREACION.Location = New System.Drawing.Point(16, 408)
        Me.lbl_AÑO_DE_CREACION.Name = "lbl_AÑO_DE_CREACION"
        Me.lbl_AÑO_DE_CREACION.Size = New System.Drawing.Size(88, 13)
        Me.lbl_AÑO_DE_CREACION.TabIndex = 6
        Me.lbl_AÑO_DE_CREACION.Text = "Año de creación:"
        '
        'lbl_VERSION
        '
        Me.lbl_VERSION.AutoSize = True
        Me.lbl_VERSION.Location = New System.Drawing.Point(16, 367)
        Me.lbl_VERSION.Name = "lbl_VERSION"
        Me.lbl_VERSION.Size = New System.Drawing.Size(45, 13)
        Me.lbl_VERSION.TabIndex = 5
        Me.lbl_VERSION.Text = "Versión:"
        '
        'lbl_GENERO
        '
        Me.lbl_GENERO.AutoSize = True
        Me.lbl_GENERO.Location = New System.Drawing.Point(16, 325)
        Me.lbl_GENERO.Name = "lbl_GENERO"
        Me.lbl_GENERO.Size = New System.Drawing.Size(42, 13)
        Me.lbl_GENERO.TabIndex = 4
        Me.lbl_GENERO.Text = "Género"
        '
        'lbl_TRAMA_DE_LA_HISTORIA
        '
        Me.lbl_TRAMA_DE_LA_HISTORIA.AutoSize = True
        Me.lbl_TRAMA_DE_LA_HISTORIA.Location = New System.Drawing.Point(16, 146)
        Me.lbl_TRAMA_DE_LA_HISTORIA.Name = "lbl_TRAMA_DE_LA_HISTORIA"
        Me.lbl_TRAMA_DE_LA_HISTORIA.Size = New System.Drawing.Size(102, 13)
        Me.lbl_TRAMA_DE_LA_HISTORIA.TabIndex = 3
        Me.lbl_TRAMA_DE_LA_HISTORIA.Text = "Trama de la historia:"
        '
        'lbl_LIBRERIAS
        '
        Me.lbl_LIBRERIAS.AutoSize = True
        Me.lbl_LIBRERIAS.Location = New System.Drawing.Point(16, 108)
        Me.lbl_LIBRERIAS.Name = "lbl_LIBRERIAS"
        Me.lbl_LIBRERIAS.Size = New System.Drawing.Size(51, 13)
        Me.lbl_LIBRERIAS.TabIndex = 2
        Me.lbl_LIBRERIAS.Text = "Librerías:"
        '
        'lbl_AUTOR_DE_LA_AVENTURA
        '
        Me.lbl_AUTOR_DE_LA_AVENTURA.AutoSize = True
        Me.lbl_AUTOR_DE_LA_AVENTURA.Location = New System.Drawing.Point(16, 73)
        Me.lbl_AUTOR_DE_LA_AVENTURA.Name = "lbl_AUTOR_DE_LA_AVENTURA"
        Me.lbl_AUTOR_DE_LA_AVENTURA.Size = New System.Drawing.Size(106, 13)
        Me.lbl_AUTOR_DE_LA_AVENTURA.TabIndex = 1
        Me.lbl_AUTOR_DE_LA_AVENTURA.Text = "Autor de la aventura:"
        '
        'lbl_TITULO_DE_LA_AVENTURA
        '
        Me.lbl_TITULO_DE_LA_AVENTURA.AutoSize = True
        Me.lbl_TITULO_DE_LA_AVENTURA.Location = New System.Drawing.Point(16, 38)
        Me.lbl_TITULO_DE_LA_AVENTURA.Name = "lbl_TITULO_DE_LA_AVENTURA"
        Me.lbl_TITULO_DE_LA_AVENTURA.Size = New System.Drawing.Size(109, 13)
        Me.lbl_TITULO_DE_LA_AVENTURA.TabIndex = 0
        Me.lbl_TITULO_DE_LA_AVENTURA.Text = "Título de la aventura:"
        '
        'TabLOCALIDADES
        '
        Me.TabLOCALIDADES.Controls.Add(Me.lbl_RUTA_DEL_GRAFICO)
        Me.TabLOCALIDADES.Controls.Add(Me.Button2)
        Me.TabLOCALIDADES.Controls.Add(Me.PictureBox_GRAFICO_LOCALIDAD)
        Me.TabLOCALIDADES.Controls.Add(Me.Label16)
        Me.TabLOCALIDADES.Controls.Add(Me.CheckBox1)
        Me.TabLOCALIDADES.Controls.Add(Me.Panel2)
        Me.TabLOCALIDADES.Controls.Add(Me.Panel1)
        Me.TabLOCALIDADES.Controls.Add(Me.Label2)
        Me.TabLOCALIDADES.Controls.Add(Me.TextBox10)
        Me.TabLOCALIDADES.Controls.Add(Me.Label1)
        Me.TabLOCALIDADES.Controls.Add(Me.TextBox9)
        Me.TabLOCALIDADES.Controls.Add(Me.lbl_DESCRIPCION_INICIAL)
        Me.TabLOCALIDADES.Controls.Add(Me.TextBox3)
        Me.TabLOCALIDADES.Controls.Add(Me.lbl_NOMBRE_DE_LA_LOCALIDAD)
        Me.TabLOCALIDADES.Controls.Add(Me.lbl_LOCALIDADES)
        Me.TabLOCALIDADES.Controls.Add(Me.TreeView1)
        Me.TabLOCALIDADES.Location = New System.Drawing.Point(4, 25)
        Me.TabLOCALIDADES.Name = "TabLOCALIDADES"
        Me.TabLOCALIDADES.Padding = New System.Windows.Forms.Padding(3)
        Me.TabLOCALIDADES.Size = New System.Drawing.Size(972, 694)
        Me.TabLOCALIDADES.TabIndex = 1
        Me.TabLOCALIDADES.Text = "Localidades"
        Me.TabLOCALIDADES.UseVisualStyleBackColor = True
        '
        'lbl_RUTA_DEL_GRAFICO
        '
        Me.lbl_RUTA_DEL_GRAFICO.AutoSize = True
        Me.lbl_RUTA_DEL_GRAFICO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_RUTA_DEL_GRAFICO.Location = New System.Drawing.Point(618, 239)
        Me.lbl_RUTA_DEL_GRAFICO.Name = "lbl_RUTA_DEL_GRAFICO"
        Me.lbl_RUTA_DEL_GRAFICO.Size = New System.Drawing.Size(234, 16)
        Me.lbl_RUTA_DEL_GRAFICO.TabIndex = 15
        Me.lbl_RUTA_DEL_GRAFICO.Text = "C:\NOMBRE DE LA IMAGEN.JPG"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(621, 265)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(343, 27)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "Eliminar el gráfico"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox_GRAFICO_LOCALIDAD
        '
        Me.PictureBox_GRAFICO_LOCALIDAD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_GRAFICO_LOCALIDAD.Location = New System.Drawing.Point(621, 28)
        Me.PictureBox_GRAFICO_LOCALIDAD.Name = "PictureBox_GRAFICO_LOCALIDAD"
        Me.PictureBox_GRAFICO_LOCALIDAD.Size = New System.Drawing.Size(343, 203)
        Me.PictureBox_GRAFICO_LOCALIDAD.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_GRAFICO_LOCALIDAD.TabIndex = 13
        Me.PictureBox_GRAFICO_LOCALIDAD.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(618, 12)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(277, 13)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "Para asociar un gráfico haz clic en el recuadro:"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(241, 630)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(267, 17)
        Me.CheckBox1.TabIndex = 11
        Me.CheckBox1.Text = "Crear la correspondiente salida en la otra dirección."
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.ComboBox12)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.ComboBox11)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.ComboBox10)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.ComboBox5)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Location = New System.Drawing.Point(241, 513)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(731, 106)
        Me.Panel2.TabIndex = 10
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(508, 46)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(203, 21)
        Me.ComboBox12.TabIndex = 24
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(505, 30)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 13)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "SALIR:"
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(262, 69)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(203, 21)
        Me.ComboBox11.TabIndex = 22
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(259, 53)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(50, 13)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "BAJAR:"
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(262, 22)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(203, 21)
        Me.ComboBox10.TabIndex = 20
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(259, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 13)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "SUBIR:"
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(34, 46)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(203, 21)
        Me.ComboBox5.TabIndex = 18
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(31, 30)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 13)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "ENTRAR:"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.TextBox11)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.ComboBox7)
        Me.Panel1.Controls.Add(Me.ComboBox8)
        Me.Panel1.Controls.Add(Me.ComboBox9)
        Me.Panel1.Controls.Add(Me.ComboBox4)
        Me.Panel1.Controls.Add(Me.ComboBox6)
        Me.Panel1.Controls.Add(Me.ComboBox3)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(241, 318)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(731, 189)
        Me.Panel1.TabIndex = 9
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox11.Enabled = False
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox11.Location = New System.Drawing.Point(276, 88)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(201, 20)
        Me.TextBox11.TabIndex = 23
        Me.TextBox11.Text = "LOCALIDAD ACTUAL"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label11.Location = New System.Drawing.Point(273, 71)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(132, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "LOCALIDAD ACTUAL:"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(508, 142)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(203, 21)
        Me.ComboBox7.TabIndex = 21
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(274, 142)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(203, 21)
        Me.ComboBox8.TabIndex = 20
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(34, 142)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(203, 21)
        Me.ComboBox9.TabIndex = 19
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(508, 87)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(203, 21)
        Me.ComboBox4.TabIndex = 18
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(34, 87)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(203, 21)
        Me.ComboBox6.TabIndex = 16
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(508, 35)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(203, 21)
        Me.ComboBox3.TabIndex = 15
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(274, 35)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(203, 21)
        Me.ComboBox2.TabIndex = 14
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(34, 35)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(203, 21)
        Me.ComboBox1.TabIndex = 13
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(506, 126)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 13)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "SURESTE:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(271, 126)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "SUR:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(31, 126)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "SUROESTE:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(505, 71)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "ESTE:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(31, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "OESTE:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(505, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "NORESTE:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(271, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "NORTE:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(31, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "NOROESTE:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(238, 302)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "BRÚJULA:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(241, 170)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(365, 122)
        Me.TextBox10.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(238, 154)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(175, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Descripción una vez visitada:"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(241, 60)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(365, 91)
        Me.TextBox9.TabIndex = 5
        '
        'lbl_DESCRIPCION_INICIAL
        '
        Me.lbl_DESCRIPCION_INICIAL.AutoSize = True
        Me.lbl_DESCRIPCION_INICIAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_DESCRIPCION_INICIAL.Location = New System.Drawing.Point(238, 44)
        Me.lbl_DESCRIPCION_INICIAL.Name = "lbl_DESCRIPCION_INICIAL"
        Me.lbl_DESCRIPCION_INICIAL.Size = New System.Drawing.Size(115, 13)
        Me.lbl_DESCRIPCION_INICIAL.TabIndex = 4
        Me.lbl_DESCRIPCION_INICIAL.Text = "Descripción inicial:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(241, 21)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(261, 20)
        Me.TextBox3.TabIndex = 3
        '
        'lbl_NOMBRE_DE_LA_LOCALIDAD
        '
        Me.lbl_NOMBRE_DE_LA_LOCALIDAD.AutoSize = True
        Me.lbl_NOMBRE_DE_LA_LOCALIDAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_NOMBRE_DE_LA_LOCALIDAD.Location = New System.Drawing.Point(238, 3)
        Me.lbl_NOMBRE_DE_LA_LOCALIDAD.Name = "lbl_NOMBRE_DE_LA_LOCALIDAD"
        Me.lbl_NOMBRE_DE_LA_LOCALIDAD.Size = New System.Drawing.Size(141, 13)
        Me.lbl_NOMBRE_DE_LA_LOCALIDAD.TabIndex = 2
        Me.lbl_NOMBRE_DE_LA_LOCALIDAD.Text = "Nombre de la localidad:"
        '
        'lbl_LOCALIDADES
        '
        Me.lbl_LOCALIDADES.AutoSize = True
        Me.lbl_LOCALIDADES.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LOCALIDADES.Location = New System.Drawing.Point(-3, 3)
        Me.lbl_LOCALIDADES.Name = "lbl_LOCALIDADES"
        Me.lbl_LOCALIDADES.Size = New System.Drawing.Size(79, 13)
        Me.lbl_LOCALIDADES.TabIndex = 1
        Me.lbl_LOCALIDADES.Text = "Localidades:"
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(0, 21)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(220, 626)
        Me.TreeView1.TabIndex = 0
        '
        'TabOBJETOS
        '
        Me.TabOBJETOS.Location = New System.Drawing.Point(4, 25)
        Me.TabOBJETOS.Name = "TabOBJETOS"
        Me.TabOBJETOS.Size = New System.Drawing.Size(972, 694)
        Me.TabOBJETOS.TabIndex = 2
        Me.TabOBJETOS.Text = "Objetos"
        Me.TabOBJETOS.UseVisualStyleBackColor = True
        '
        'TabPSIs
        '
        Me.TabPSIs.Location = New System.Drawing.Point(4, 25)
        Me.TabPSIs.Name = "TabPSIs"
        Me.TabPSIs.Size = New System.Drawing.Size(972, 694)
        Me.TabPSIs.TabIndex = 3
        Me.TabPSIs.Text = "PSIs"
        Me.TabPSIs.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 750)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "SYDEZA"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabINICIO.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox_AJUSTES_INICIALES.ResumeLayout(False)
        Me.GroupBox_AJUSTES_INICIALES.PerformLayout()
        Me.TabLOCALIDADES.ResumeLayout(False)
        Me.TabLOCALIDADES.PerformLayout()
        CType(Me.PictureBox_GRAFICO_LOCALIDAD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FicheroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NuevoFicheroJhiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AbriFicheroJhiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TerminarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AyudaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerAyudaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RegistrarProductoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AcercaDeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabINICIO As System.Windows.Forms.TabPage
    Friend WithEvents TabLOCALIDADES As System.Windows.Forms.TabPage
    Friend WithEvents TabOBJETOS As System.Windows.Forms.TabPage
    Friend WithEvents TabPSIs As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_AJUSTES_INICIALES As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_DESCRIPCION_DE_LA_HISTORIA As System.Windows.Forms.Label
    Friend WithEvents lbl_AÑO_DE_CREACION As System.Windows.Forms.Label
    Friend WithEvents lbl_VERSION As System.Windows.Forms.Label
    Friend WithEvents lbl_GENERO As System.Windows.Forms.Label
    Friend WithEvents lbl_TRAMA_DE_LA_HISTORIA As System.Windows.Forms.Label
    Friend WithEvents lbl_LIBRERIAS As System.Windows.Forms.Label
    Friend WithEvents lbl_AUTOR_DE_LA_AVENTURA As System.Windows.Forms.Label
    Friend WithEvents lbl_TITULO_DE_LA_AVENTURA As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_DESCRIPCION_INICIAL As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_NOMBRE_DE_LA_LOCALIDAD As System.Windows.Forms.Label
    Friend WithEvents lbl_LOCALIDADES As System.Windows.Forms.Label
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_RUTA_DEL_GRAFICO As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox_GRAFICO_LOCALIDAD As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label

End Class
