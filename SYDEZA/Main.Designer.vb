Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.SugerenciaDeMejorasToolStripMenuItem.Image = CType(resources.GetObject("SugerenciaDeMejorasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SugerenciaDeMejorasToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SugerenciaDeMejorasToolStripMenuItem.Name = "SugerenciaDeMejorasToolStripMenuItem"
        Me.SugerenciaDeMejorasToolStripMenuItem.Size = New System.Drawing.Size(233, 38)
        Me.SugerenciaDeMejorasToolStripMenuItem.Text = "Sugerencia de mejoras"
        Me.EnlaceASydezaEnElCAADToolStripMenuItem.Image = CType(resources.GetObject("EnlaceASydezaEnElCAADToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnlaceASydezaEnElCAADToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EnlaceASydezaEnElCAADToolStripMenuItem.Name = "EnlaceASydezaEnElCAADToolStripMenuItem"
        Me.EnlaceASydezaEnElCAADToolStripMenuItem.Size = New System.Drawing.Size(233, 38)
        Me.EnlaceASydezaEnElCAADToolStripMenuItem.Text = "Jhinform 7 en el CAAD"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.TabINICIO)
        Me.TabControl1.Controls.Add(Me.TabLOCALIDADES)
        Me.TabControl1.Controls.Add(Me.TabOBJETOS)
        Me.TabControl1.Controls.Add(Me.TabPSIs)
        Me.TabControl1.Controls.Add(Me.TabMAPA)
        Me.TabControl1.Controls.Add(Me.TabORTOGRAFÍA)
        Me.TabControl1.Controls.Add(Me.TabNUEVAS_ACCIONES)
        Me.TabControl1.Controls.Add(Me.TabSONIDOS)
        Me.TabControl1.Location = New System.Drawing.Point(12, 27)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1055, 723)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.Visible = False
        '
        'TabINICIO
        '
        Me.TabINICIO.Controls.Add(Me.lbl_RUTA_DEL_GRAFICO_INICIO)
        Me.TabINICIO.Controls.Add(Me.bto_ELIMINAR_GRAFICO_INICIO)
        Me.TabINICIO.Controls.Add(Me.PictureBox_GRAFICO_INICIO)
        Me.TabINICIO.Controls.Add(Me.lbl_ASOCIAR_GRAFICO_INICIO)
        Me.TabINICIO.Controls.Add(Me.Label130)
        Me.TabINICIO.Controls.Add(Me.rtxt_DESCRIPCIÓN_DEL_JUGADOR)
        Me.TabINICIO.Controls.Add(Me.rtxt_Banner_Text)
        Me.TabINICIO.Controls.Add(Me.btn_Ver_Texto_Opciones_Inicio)
        Me.TabINICIO.Controls.Add(Me.chk_Banner_text)
        Me.TabINICIO.Controls.Add(Me.GroupBox3)
        Me.TabINICIO.Controls.Add(Me.GroupBox1)
        Me.TabINICIO.Controls.Add(Me.GroupBox_AJUSTES_INICIALES)
        Me.TabINICIO.Location = New System.Drawing.Point(4, 25)
        Me.TabINICIO.Name = "TabINICIO"
        Me.TabINICIO.Padding = New System.Windows.Forms.Padding(3)
        Me.TabINICIO.Size = New System.Drawing.Size(1047, 694)
        Me.TabINICIO.TabIndex = 0
        Me.TabINICIO.Text = "Inicio"
        Me.TabINICIO.UseVisualStyleBackColor = True
        '
        'lbl_RUTA_DEL_GRAFICO_INICIO
        '
        Me.lbl_RUTA_DEL_GRAFICO_INICIO.AutoSize = True
        Me.lbl_RUTA_DEL_GRAFICO_INICIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_RUTA_DEL_GRAFICO_INICIO.Location = New System.Drawing.Point(640, 197)
        Me.lbl_RUTA_DEL_GRAFICO_INICIO.Name = "lbl_RUTA_DEL_GRAFICO_INICIO"
        Me.lbl_RUTA_DEL_GRAFICO_INICIO.Size = New System.Drawing.Size(0, 16)
        Me.lbl_RUTA_DEL_GRAFICO_INICIO.TabIndex = 66
        '
        'bto_ELIMINAR_GRAFICO_INICIO
        '
        Me.bto_ELIMINAR_GRAFICO_INICIO.Location = New System.Drawing.Point(636, 218)
        Me.bto_ELIMINAR_GRAFICO_INICIO.Name = "bto_ELIMINAR_GRAFICO_INICIO"
        Me.bto_ELIMINAR_GRAFICO_INICIO.Size = New System.Drawing.Size(299, 27)
        Me.bto_ELIMINAR_GRAFICO_INICIO.TabIndex = 65
        Me.bto_ELIMINAR_GRAFICO_INICIO.Text = "Eliminar el gráfico"
        Me.bto_ELIMINAR_GRAFICO_INICIO.UseVisualStyleBackColor = True
        '
        'PictureBox_GRAFICO_INICIO
        '
        Me.PictureBox_GRAFICO_INICIO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_GRAFICO_INICIO.Location = New System.Drawing.Point(636, 29)
        Me.PictureBox_GRAFICO_INICIO.Name = "PictureBox_GRAFICO_INICIO"
        Me.PictureBox_GRAFICO_INICIO.Size = New System.Drawing.Size(299, 162)
        Me.PictureBox_GRAFICO_INICIO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_GRAFICO_INICIO.TabIndex = 64
        Me.PictureBox_GRAFICO_INICIO.TabStop = False
        '
        'lbl_ASOCIAR_GRAFICO_INICIO
        '
        Me.lbl_ASOCIAR_GRAFICO_INICIO.AutoSize = True
        Me.lbl_ASOCIAR_GRAFICO_INICIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ASOCIAR_GRAFICO_INICIO.Location = New System.Drawing.Point(633, 13)
        Me.lbl_ASOCIAR_GRAFICO_INICIO.Name = "lbl_ASOCIAR_GRAFICO_INICIO"
        Me.lbl_ASOCIAR_GRAFICO_INICIO.Size = New System.Drawing.Size(277, 13)
        Me.lbl_ASOCIAR_GRAFICO_INICIO.TabIndex = 63
        Me.lbl_ASOCIAR_GRAFICO_INICIO.Text = "Para asociar un gráfico haz clic en el recuadro:"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(633, 511)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(121, 13)
        Me.Label130.TabIndex = 11
        Me.Label130.Text = "Descripción del jugador:"
        '
        'rtxt_DESCRIPCIÓN_DEL_JUGADOR
        '
        Me.rtxt_DESCRIPCIÓN_DEL_JUGADOR.Location = New System.Drawing.Point(636, 527)
        Me.rtxt_DESCRIPCIÓN_DEL_JUGADOR.Name = "rtxt_DESCRIPCIÓN_DEL_JUGADOR"
        Me.rtxt_DESCRIPCIÓN_DEL_JUGADOR.Size = New System.Drawing.Size(299, 75)
        Me.rtxt_DESCRIPCIÓN_DEL_JUGADOR.TabIndex = 10
        Me.rtxt_DESCRIPCIÓN_DEL_JUGADOR.Text = ""
        '
        'rtxt_Banner_Text
        '
        Me.rtxt_Banner_Text.Location = New System.Drawing.Point(636, 431)
        Me.rtxt_Banner_Text.Name = "rtxt_Banner_Text"
        Me.rtxt_Banner_Text.Size = New System.Drawing.Size(299, 77)
        Me.rtxt_Banner_Text.TabIndex = 9
        Me.rtxt_Banner_Text.Text = ""
        Me.rtxt_Banner_Text.Visible = False
        '
        'btn_Ver_Texto_Opciones_Inicio
        '
        Me.btn_Ver_Texto_Opciones_Inicio.AutoSize = True
        Me.btn_Ver_Texto_Opciones_Inicio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Ver_Texto_Opciones_Inicio.Image = CType(resources.GetObject("btn_Ver_Texto_Opciones_Inicio.Image"), System.Drawing.Image)
        Me.btn_Ver_Texto_Opciones_Inicio.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btn_Ver_Texto_Opciones_Inicio.Location = New System.Drawing.Point(756, 618)
        Me.btn_Ver_Texto_Opciones_Inicio.Name = "btn_Ver_Texto_Opciones_Inicio"
        Me.btn_Ver_Texto_Opciones_Inicio.Size = New System.Drawing.Size(179, 38)
        Me.btn_Ver_Texto_Opciones_Inicio.TabIndex = 0
        Me.btn_Ver_Texto_Opciones_Inicio.Text = "Generar Código Inform"
        Me.btn_Ver_Texto_Opciones_Inicio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btn_Ver_Texto_Opciones_Inicio, "Al presionar este botón, aparecerá un cuadro de diálogo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "con el texto de la localidad, que es lo que hay que pegar en " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INFORM7")
        Me.btn_Ver_Texto_Opciones_Inicio.UseVisualStyleBackColor = True
        '
        'chk_Banner_text
        '
        Me.chk_Banner_text.AutoSize = True
        Me.chk_Banner_text.Location = New System.Drawing.Point(636, 408)
        Me.chk_Banner_text.Name = "chk_Banner_text"
        Me.chk_Banner_text.Size = New System.Drawing.Size(228, 17)
        Me.chk_Banner_text.TabIndex = 8
        Me.chk_Banner_text.Text = "(Banner Text)  - Título de texto informativo:"
        Me.chk_Banner_text.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chk_PREVENCION_DE_DESHACER)
        Me.GroupBox3.Controls.Add(Me.chk_MARCADOR_DE_PUNTOS)
        Me.GroupBox3.Location = New System.Drawing.Point(636, 333)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(299, 69)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'chk_PREVENCION_DE_DESHACER
        '
        Me.chk_PREVENCION_DE_DESHACER.AutoSize = True
        Me.chk_PREVENCION_DE_DESHACER.Location = New System.Drawing.Point(12, 42)
        Me.chk_PREVENCION_DE_DESHACER.Name = "chk_PREVENCION_DE_DESHACER"
        Me.chk_PREVENCION_DE_DESHACER.Size = New System.Drawing.Size(142, 17)
        Me.chk_PREVENCION_DE_DESHACER.TabIndex = 1
        Me.chk_PREVENCION_DE_DESHACER.Text = "Prevención de deshacer"
        Me.chk_PREVENCION_DE_DESHACER.UseVisualStyleBackColor = True
        '
        'chk_MARCADOR_DE_PUNTOS
        '
        Me.chk_MARCADOR_DE_PUNTOS.AutoSize = True
        Me.chk_MARCADOR_DE_PUNTOS.Location = New System.Drawing.Point(12, 17)
        Me.chk_MARCADOR_DE_PUNTOS.Name = "chk_MARCADOR_DE_PUNTOS"
        Me.chk_MARCADOR_DE_PUNTOS.Size = New System.Drawing.Size(121, 17)
        Me.chk_MARCADOR_DE_PUNTOS.TabIndex = 0
        Me.chk_MARCADOR_DE_PUNTOS.Text = "Marcador de puntos"
        Me.chk_MARCADOR_DE_PUNTOS.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbtn_DESCRIPCION_LOCALIDAD_ABREVIADA)
        Me.GroupBox1.Controls.Add(Me.rbtn_DESCRIPCION_LOCALIDAD_COMPLETA)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(636, 256)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(299, 72)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Descripción de localidades:"
        '
        'rbtn_DESCRIPCION_LOCALIDAD_ABREVIADA
        '
        Me.rbtn_DESCRIPCION_LOCALIDAD_ABREVIADA.AutoSize = True
        Me.rbtn_DESCRIPCION_LOCALIDAD_ABREVIADA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtn_DESCRIPCION_LOCALIDAD_ABREVIADA.Location = New System.Drawing.Point(12, 19)
        Me.rbtn_DESCRIPCION_LOCALIDAD_ABREVIADA.Name = "rbtn_DESCRIPCION_LOCALIDAD_ABREVIADA"
        Me.rbtn_DESCRIPCION_LOCALIDAD_ABREVIADA.Size = New System.Drawing.Size(73, 17)
        Me.rbtn_DESCRIPCION_LOCALIDAD_ABREVIADA.TabIndex = 0
        Me.rbtn_DESCRIPCION_LOCALIDAD_ABREVIADA.Text = "Abreviada"
        Me.rbtn_DESCRIPCION_LOCALIDAD_ABREVIADA.UseVisualStyleBackColor = True
        '
        'rbtn_DESCRIPCION_LOCALIDAD_COMPLETA
        '
        Me.rbtn_DESCRIPCION_LOCALIDAD_COMPLETA.AutoSize = True
        Me.rbtn_DESCRIPCION_LOCALIDAD_COMPLETA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtn_DESCRIPCION_LOCALIDAD_COMPLETA.Location = New System.Drawing.Point(12, 42)
        Me.rbtn_DESCRIPCION_LOCALIDAD_COMPLETA.Name = "rbtn_DESCRIPCION_LOCALIDAD_COMPLETA"
        Me.rbtn_DESCRIPCION_LOCALIDAD_COMPLETA.Size = New System.Drawing.Size(69, 17)
        Me.rbtn_DESCRIPCION_LOCALIDAD_COMPLETA.TabIndex = 1
        Me.rbtn_DESCRIPCION_LOCALIDAD_COMPLETA.Text = "Completa"
        Me.rbtn_DESCRIPCION_LOCALIDAD_COMPLETA.UseVisualStyleBackColor = True
        '
        'GroupBox_AJUSTES_INICIALES
        '
        Me.GroupBox_AJUSTES_INICIALES.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.btn_SCRIPT)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.GroupBox2)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.cbo_Genero)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.btn_LIBRERIAS)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.txt_Trama_de_la_historia)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.txt_Descripción_De_La_Historia)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.txt_Año_Creación)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.txt_Version)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.txt_Autor_De_La_Aventura)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.txt_Título_De_La_Aventura)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.lbl_DESCRIPCION_DE_LA_HISTORIA)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.lbl_AÑO_DE_CREACION)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.lbl_VERSION)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.lbl_GENERO)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.lbl_TRAMA_DE_LA_HISTORIA)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.lbl_LIBRERIAS)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.lbl_AUTOR_DE_LA_AVENTURA)
        Me.GroupBox_AJUSTES_INICIALES.Controls.Add(Me.lbl_TITULO_DE_LA_AVENTURA)
        Me.GroupBox_AJUSTES_INICIALES.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_AJUSTES_INICIALES.Location = New System.Drawing.Point(6, 10)
        Me.GroupBox_AJUSTES_INICIALES.Name = "GroupBox_AJUSTES_INICIALES"
        Me.GroupBox_AJUSTES_INICIALES.Size = New System.Drawing.Size(610, 646)
        Me.GroupBox_AJUSTES_INICIALES.TabIndex = 1
        Me.GroupBox_AJUSTES_INICIALES.TabStop = False
        Me.GroupBox_AJUSTES_INICIALES.Text = "Ajustes iniciales:"
        '
        'btn_SCRIPT
        '
        Me.btn_SCRIPT.Location = New System.Drawing.Point(307, 133)
        Me.btn_SCRIPT.Name = "btn_SCRIPT"
        Me.btn_SCRIPT.Size = New System.Drawing.Size(75, 23)
        Me.btn_SCRIPT.TabIndex = 10
        Me.btn_SCRIPT.Text = "Script"
        Me.btn_SCRIPT.UseVisualStyleBackColor = True
        Me.btn_SCRIPT.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cbo_Status_Line_Right_3)
        Me.GroupBox2.Controls.Add(Me.cbo_Status_Line_Right_2)
        Me.GroupBox2.Controls.Add(Me.cbo_Status_Line_Right_1)
        Me.GroupBox2.Controls.Add(Me.cbo_Status_Line_Left_3)
        Me.GroupBox2.Controls.Add(Me.cbo_Status_Line_Left_2)
        Me.GroupBox2.Controls.Add(Me.cbo_Status_Line_Left_1)
        Me.GroupBox2.Controls.Add(Me.Label127)
        Me.GroupBox2.Controls.Add(Me.Label125)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(19, 373)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(564, 135)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Cambiar la línea de estado:"
        '
        'cbo_Status_Line_Right_3
        '
        Me.cbo_Status_Line_Right_3.FormattingEnabled = True
        Me.cbo_Status_Line_Right_3.Items.AddRange(New Object() {"", "Localidad Actual", "Contador Turnos", "Puntuación", "Hora del día (spa)", "Hora del día (eng)"})
        Me.cbo_Status_Line_Right_3.Location = New System.Drawing.Point(372, 93)
        Me.cbo_Status_Line_Right_3.Name = "cbo_Status_Line_Right_3"
        Me.cbo_Status_Line_Right_3.Size = New System.Drawing.Size(182, 21)
        Me.cbo_Status_Line_Right_3.TabIndex = 7
        Me.cbo_Status_Line_Right_3.Visible = False
        '
        'cbo_Status_Line_Right_2
        '
        Me.cbo_Status_Line_Right_2.FormattingEnabled = True
        Me.cbo_Status_Line_Right_2.Items.AddRange(New Object() {"", "Localidad Actual", "Contador Turnos", "Puntuación", "Hora del día (spa)", "Hora del día (eng)"})
        Me.cbo_Status_Line_Right_2.Location = New System.Drawing.Point(196, 93)
        Me.cbo_Status_Line_Right_2.Name = "cbo_Status_Line_Right_2"
        Me.cbo_Status_Line_Right_2.Size = New System.Drawing.Size(167, 21)
        Me.cbo_Status_Line_Right_2.TabIndex = 6
        Me.cbo_Status_Line_Right_2.Visible = False
        '
        'cbo_Status_Line_Right_1
        '
        Me.cbo_Status_Line_Right_1.FormattingEnabled = True
        Me.cbo_Status_Line_Right_1.Items.AddRange(New Object() {"", "Localidad Actual", "Contador Turnos", "Puntuación", "Hora del día (spa)", "Hora del día (eng)"})
        Me.cbo_Status_Line_Right_1.Location = New System.Drawing.Point(14, 93)
        Me.cbo_Status_Line_Right_1.Name = "cbo_Status_Line_Right_1"
        Me.cbo_Status_Line_Right_1.Size = New System.Drawing.Size(167, 21)
        Me.cbo_Status_Line_Right_1.TabIndex = 5
        '
        'cbo_Status_Line_Left_3
        '
        Me.cbo_Status_Line_Left_3.FormattingEnabled = True
        Me.cbo_Status_Line_Left_3.Items.AddRange(New Object() {"", "Localidad Actual", "Contador Turnos", "Puntuación", "Hora del día (spa)", "Hora del día (eng)"})
        Me.cbo_Status_Line_Left_3.Location = New System.Drawing.Point(372, 44)
        Me.cbo_Status_Line_Left_3.Name = "cbo_Status_Line_Left_3"
        Me.cbo_Status_Line_Left_3.Size = New System.Drawing.Size(182, 21)
        Me.cbo_Status_Line_Left_3.TabIndex = 4
        Me.cbo_Status_Line_Left_3.Visible = False
        '
        'cbo_Status_Line_Left_2
        '
        Me.cbo_Status_Line_Left_2.FormattingEnabled = True
        Me.cbo_Status_Line_Left_2.Items.AddRange(New Object() {"", "Localidad Actual", "Contador Turnos", "Puntuación", "Hora del día (spa)", "Hora del día (eng)"})
        Me.cbo_Status_Line_Left_2.Location = New System.Drawing.Point(196, 44)
        Me.cbo_Status_Line_Left_2.Name = "cbo_Status_Line_Left_2"
        Me.cbo_Status_Line_Left_2.Size = New System.Drawing.Size(167, 21)
        Me.cbo_Status_Line_Left_2.TabIndex = 3
        Me.cbo_Status_Line_Left_2.Visible = False
        '
        'cbo_Status_Line_Left_1
        '
        Me.cbo_Status_Line_Left_1.FormattingEnabled = True
        Me.cbo_Status_Line_Left_1.Items.AddRange(New Object() {"", "Localidad Actual", "Contador Turnos", "Puntuación", "Hora del día (spa)", "Hora del día (eng)"})
        Me.cbo_Status_Line_Left_1.Location = New System.Drawing.Point(14, 44)
        Me.cbo_Status_Line_Left_1.Name = "cbo_Status_Line_Left_1"
        Me.cbo_Status_Line_Left_1.Size = New System.Drawing.Size(167, 21)
        Me.cbo_Status_Line_Left_1.TabIndex = 2
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(13, 77)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(78, 13)
        Me.Label127.TabIndex = 1
        Me.Label127.Text = "Lado Derecho:"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label125.Location = New System.Drawing.Point(11, 28)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(80, 13)
        Me.Label125.TabIndex = 0
        Me.Label125.Text = "Lado Izquierdo:"
        '
        'cbo_Genero
        '
        Me.cbo_Genero.FormattingEnabled = True
        Me.cbo_Genero.Items.AddRange(New Object() {"Ciencia Ficción", "Comedia", "Cuento de Hadas", "Erótico", "Fantasía", "Ficción", "Histórico", "Horror", "Misterio", "No Ficción", "Romance", "Surrealista", "Otros", ""})
        Me.cbo_Genero.Location = New System.Drawing.Point(67, 237)
        Me.cbo_Genero.Name = "cbo_Genero"
        Me.cbo_Genero.Size = New System.Drawing.Size(171, 21)
        Me.cbo_Genero.TabIndex = 4
        '
        'btn_LIBRERIAS
        '
        Me.btn_LIBRERIAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_LIBRERIAS.Location = New System.Drawing.Point(131, 105)
        Me.btn_LIBRERIAS.Name = "btn_LIBRERIAS"
        Me.btn_LIBRERIAS.Size = New System.Drawing.Size(452, 23)
        Me.btn_LIBRERIAS.TabIndex = 2
        Me.btn_LIBRERIAS.Text = "Librerías ... "
        Me.btn_LIBRERIAS.UseVisualStyleBackColor = True
        '
        'txt_Trama_de_la_historia
        '
        Me.txt_Trama_de_la_historia.Location = New System.Drawing.Point(19, 162)
        Me.txt_Trama_de_la_historia.Multiline = True
        Me.txt_Trama_de_la_historia.Name = "txt_Trama_de_la_historia"
        Me.txt_Trama_de_la_historia.Size = New System.Drawing.Size(564, 63)
        Me.txt_Trama_de_la_historia.TabIndex = 3
        '
        'txt_Descripción_De_La_Historia
        '
        Me.txt_Descripción_De_La_Historia.Location = New System.Drawing.Point(19, 304)
        Me.txt_Descripción_De_La_Historia.Multiline = True
        Me.txt_Descripción_De_La_Historia.Name = "txt_Descripción_De_La_Historia"
        Me.txt_Descripción_De_La_Historia.Size = New System.Drawing.Size(564, 63)
        Me.txt_Descripción_De_La_Historia.TabIndex = 7
        '
        'txt_Año_Creación
        '
        Me.txt_Año_Creación.Location = New System.Drawing.Point(520, 238)
        Me.txt_Año_Creación.MaxLength = 4
        Me.txt_Año_Creación.Name = "txt_Año_Creación"
        Me.txt_Año_Creación.Size = New System.Drawing.Size(62, 20)
        Me.txt_Año_Creación.TabIndex = 6
        Me.txt_Año_Creación.Text = "2011"
        Me.txt_Año_Creación.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Version
        '
        Me.txt_Version.Location = New System.Drawing.Point(319, 238)
        Me.txt_Version.Name = "txt_Version"
        Me.txt_Version.Size = New System.Drawing.Size(67, 20)
        Me.txt_Version.TabIndex = 5
        '
        'txt_Autor_De_La_Aventura
        '
        Me.txt_Autor_De_La_Aventura.Location = New System.Drawing.Point(131, 70)
        Me.txt_Autor_De_La_Aventura.Name = "txt_Autor_De_La_Aventura"
        Me.txt_Autor_De_La_Aventura.Size = New System.Drawing.Size(452, 20)
        Me.txt_Autor_De_La_Aventura.TabIndex = 1
        '
        'txt_Título_De_La_Aventura
        '
        Me.txt_Título_De_La_Aventura.Location = New System.Drawing.Point(131, 34)
        Me.txt_Título_De_La_Aventura.Name = "txt_Título_De_La_Aventura"
        Me.txt_Título_De_La_Aventura.Size = New System.Drawing.Size(452, 20)
        Me.txt_Título_De_La_Aventura.TabIndex = 0
        '
        'lbl_DESCRIPCION_DE_LA_HISTORIA
        '
        Me.lbl_DESCRIPCION_DE_LA_HISTORIA.AutoSize = True
        Me.lbl_DESCRIPCION_DE_LA_HISTORIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_DESCRIPCION_DE_LA_HISTORIA.Location = New System.Drawing.Point(16, 288)
        Me.lbl_DESCRIPCION_DE_LA_HISTORIA.Name = "lbl_DESCRIPCION_DE_LA_HISTORIA"
        Me.lbl_DESCRIPCION_DE_LA_HISTORIA.Size = New System.Drawing.Size(128, 13)
        Me.lbl_DESCRIPCION_DE_LA_HISTORIA.TabIndex = 7
        Me.lbl_DESCRIPCION_DE_LA_HISTORIA.Text = "Descripción de la historia:"
        '
        'lbl_AÑO_DE_CREACION
        '
        Me.lbl_AÑO_DE_CREACION.AutoSize = True
        Me.lbl_AÑO_DE_CREACION.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_AÑO_DE_CREACION.Location = New System.Drawing.Point(413, 241)
        Me.lbl_AÑO_DE_CREACION.Name = "lbl_AÑO_DE_CREACION"
        Me.lbl_AÑO_DE_CREACION.Size = New System.Drawing.Size(88, 13)
        Me.lbl_AÑO_DE_CREACION.TabIndex = 6
        Me.lbl_AÑO_DE_CREACION.Text = "Año de creación:"
        '
        'lbl_VERSION
        '
        Me.lbl_VERSION.AutoSize = True
        Me.lbl_VERSION.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_VERSION.Location = New System.Drawing.Point(268, 241)
        Me.lbl_VERSION.Name = "lbl_VERSION"
        Me.lbl_VERSION.Size = New System.Drawing.Size(45, 13)
        Me.lbl_VERSION.TabIndex = 5
        Me.lbl_VERSION.Text = "Versión:"
        '
        'lbl_GENERO
        '
        Me.lbl_GENERO.AutoSize = True
        Me.lbl_GENERO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_GENERO.Location = New System.Drawing.Point(16, 241)
        Me.lbl_GENERO.Name = "lbl_GENERO"
        Me.lbl_GENERO.Size = New System.Drawing.Size(45, 13)
        Me.lbl_GENERO.TabIndex = 4
        Me.lbl_GENERO.Text = "Género:"
        '
        'lbl_TRAMA_DE_LA_HISTORIA
        '
        Me.lbl_TRAMA_DE_LA_HISTORIA.AutoSize = True
        Me.lbl_TRAMA_DE_LA_HISTORIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_TRAMA_DE_LA_HISTORIA.Location = New System.Drawing.Point(16, 146)
        Me.lbl_TRAMA_DE_LA_HISTORIA.Name = "lbl_TRAMA_DE_LA_HISTORIA"
        Me.lbl_TRAMA_DE_LA_HISTORIA.Size = New System.Drawing.Size(102, 13)
        Me.lbl_TRAMA_DE_LA_HISTORIA.TabIndex = 3
        Me.lbl_TRAMA_DE_LA_HISTORIA.Text = "Trama de la historia:"
        '
        'lbl_LIBRERIAS
        '
        Me.lbl_LIBRERIAS.AutoSize = True
        Me.lbl_LIBRERIAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LIBRERIAS.Location = New System.Drawing.Point(16, 108)
        Me.lbl_LIBRERIAS.Name = "lbl_LIBRERIAS"
        Me.lbl_LIBRERIAS.Size = New System.Drawing.Size(51, 13)
        Me.lbl_LIBRERIAS.TabIndex = 2
        Me.lbl_LIBRERIAS.Text = "Librerías:"
        '
        'lbl_AUTOR_DE_LA_AVENTURA
        '
        Me.lbl_AUTOR_DE_LA_AVENTURA.AutoSize = True
        Me.lbl_AUTOR_DE_LA_AVENTURA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_AUTOR_DE_LA_AVENTURA.Location = New System.Drawing.Point(16, 73)
        Me.lbl_AUTOR_DE_LA_AVENTURA.Name = "lbl_AUTOR_DE_LA_AVENTURA"
        Me.lbl_AUTOR_DE_LA_AVENTURA.Size = New System.Drawing.Size(106, 13)
        Me.lbl_AUTOR_DE_LA_AVENTURA.TabIndex = 1
        Me.lbl_AUTOR_DE_LA_AVENTURA.Text = "Autor de la aventura:"
        '
        'lbl_TITULO_DE_LA_AVENTURA
        '
        Me.lbl_TITULO_DE_LA_AVENTURA.AutoSize = True
        Me.lbl_TITULO_DE_LA_AVENTURA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_TITULO_DE_LA_AVENTURA.Location = New System.Drawing.Point(16, 38)
        Me.lbl_TITULO_DE_LA_AVENTURA.Name = "lbl_TITULO_DE_LA_AVENTURA"
        Me.lbl_TITULO_DE_LA_AVENTURA.Size = New System.Drawing.Size(109, 13)
        Me.lbl_TITULO_DE_LA_AVENTURA.TabIndex = 0
        Me.lbl_TITULO_DE_LA_AVENTURA.Text = "Título de la aventura:"
        '
        'TabLOCALIDADES
        '
        Me.TabLOCALIDADES.ContextMenuStrip = Me.ContextMenuStripLOCALIDADES
        Me.TabLOCALIDADES.Controls.Add(Me.txt_LOCALIDADES_NOMBRE_IMPRESO)
        Me.TabLOCALIDADES.Controls.Add(Me.Label154)
        Me.TabLOCALIDADES.Controls.Add(Me.ToolStripLOCALIDADES)
        Me.TabLOCALIDADES.Controls.Add(Me.lbl_ID)
        Me.TabLOCALIDADES.Controls.Add(Me.txt_ID)
        Me.TabLOCALIDADES.Controls.Add(Me.lst_LOCALIDADES)
        Me.TabLOCALIDADES.Controls.Add(Me.chk_OSCURA)
        Me.TabLOCALIDADES.Controls.Add(Me.btn_LOCALIDADES_GENERAR_CODIGO_INFORM)
        Me.TabLOCALIDADES.Controls.Add(Me.Panel3)
        Me.TabLOCALIDADES.Controls.Add(Me.lbl_RUTA_DEL_GRAFICO_LOCALIDAD)
        Me.TabLOCALIDADES.Controls.Add(Me.btn_ELIMINAR_GRAFICO_LOCALIDAD)
        Me.TabLOCALIDADES.Controls.Add(Me.PictureBox_GRAFICO_LOCALIDAD)
        Me.TabLOCALIDADES.Controls.Add(Me.Label16)
        Me.TabLOCALIDADES.Controls.Add(Me.CheckBox1)
        Me.TabLOCALIDADES.Controls.Add(Me.Panel2)
        Me.TabLOCALIDADES.Controls.Add(Me.Panel1)
        Me.TabLOCALIDADES.Controls.Add(Me.Label2)
        Me.TabLOCALIDADES.Controls.Add(Me.txt_LOCALIDAD_DESCRIPCION_UNA_VEZ_VISITADA)
        Me.TabLOCALIDADES.Controls.Add(Me.Label1)
        Me.TabLOCALIDADES.Controls.Add(Me.txt_LOCALIDAD_DESCRIPCION_INICIAL)
        Me.TabLOCALIDADES.Controls.Add(Me.lbl_DESCRIPCION_INICIAL)
        Me.TabLOCALIDADES.Controls.Add(Me.txt_LOCALIDAD_NOMBRE)
        Me.TabLOCALIDADES.Controls.Add(Me.lbl_NOMBRE_DE_LA_LOCALIDAD)
        Me.TabLOCALIDADES.Controls.Add(Me.lbl_LOCALIDADES)
        Me.TabLOCALIDADES.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabLOCALIDADES.Location = New System.Drawing.Point(4, 25)
        Me.TabLOCALIDADES.Name = "TabLOCALIDADES"
        Me.TabLOCALIDADES.Padding = New System.Windows.Forms.Padding(3)
        Me.TabLOCALIDADES.Size = New System.Drawing.Size(1047, 694)
        Me.TabLOCALIDADES.TabIndex = 1
        Me.TabLOCALIDADES.Text = "Localidades"
        Me.TabLOCALIDADES.UseVisualStyleBackColor = True
        '
        'ContextMenuStripLOCALIDADES
        '
        Me.ContextMenuStripLOCALIDADES.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CrearNuevaLocalidadToolStripMenuItem, Me.DarFormatoToolStripMenuItem1, Me.ToolStripMenuItem7, Me.OrdenarAlfabéticamenteToolStripMenuItem, Me.BuscarLocalidadToolStripMenuItem, Me.OrdenarPorCreaciónToolStripMenuItem, Me.ToolStripMenuItem13, Me.BuscarLocalidadToolStripMenuItem1, Me.ToolStripMenuItem14, Me.ListarTodasLasLocalidadesToolStripMenuItem})
        Me.ContextMenuStripLOCALIDADES.Name = "ContextMenuStripNUEVA_LOCALIDAD"
        Me.ContextMenuStripLOCALIDADES.Size = New System.Drawing.Size(259, 288)
        '
        'CrearNuevaLocalidadToolStripMenuItem
        '
        Me.CrearNuevaLocalidadToolStripMenuItem.Image = CType(resources.GetObject("CrearNuevaLocalidadToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CrearNuevaLocalidadToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CrearNuevaLocalidadToolStripMenuItem.Name = "CrearNuevaLocalidadToolStripMenuItem"
        Me.CrearNuevaLocalidadToolStripMenuItem.Size = New System.Drawing.Size(258, 38)
        Me.CrearNuevaLocalidadToolStripMenuItem.Text = "Crear nueva localidad..."
        '
        'DarFormatoToolStripMenuItem1
        '
        Me.DarFormatoToolStripMenuItem1.Image = CType(resources.GetObject("DarFormatoToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.DarFormatoToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DarFormatoToolStripMenuItem1.Name = "DarFormatoToolStripMenuItem1"
        Me.DarFormatoToolStripMenuItem1.Size = New System.Drawing.Size(258, 38)
        Me.DarFormatoToolStripMenuItem1.Text = "Dar Formato"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(255, 6)
        '
        'OrdenarAlfabéticamenteToolStripMenuItem
        '
        Me.OrdenarAlfabéticamenteToolStripMenuItem.Image = CType(resources.GetObject("OrdenarAlfabéticamenteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OrdenarAlfabéticamenteToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OrdenarAlfabéticamenteToolStripMenuItem.Name = "OrdenarAlfabéticamenteToolStripMenuItem"
        Me.OrdenarAlfabéticamenteToolStripMenuItem.Size = New System.Drawing.Size(258, 38)
        Me.OrdenarAlfabéticamenteToolStripMenuItem.Text = "&Ordenar Alfabético Ascendente"
        '
        'BuscarLocalidadToolStripMenuItem
        '
        Me.BuscarLocalidadToolStripMenuItem.Image = CType(resources.GetObject("BuscarLocalidadToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BuscarLocalidadToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BuscarLocalidadToolStripMenuItem.Name = "BuscarLocalidadToolStripMenuItem"
        Me.BuscarLocalidadToolStripMenuItem.Size = New System.Drawing.Size(258, 38)
        Me.BuscarLocalidadToolStripMenuItem.Text = "Ordenar Alfabético Descendente"
        '
        'OrdenarPorCreaciónToolStripMenuItem
        '
        Me.OrdenarPorCreaciónToolStripMenuItem.Image = CType(resources.GetObject("OrdenarPorCreaciónToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OrdenarPorCreaciónToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OrdenarPorCreaciónToolStripMenuItem.Name = "OrdenarPorCreaciónToolStripMenuItem"
        Me.OrdenarPorCreaciónToolStripMenuItem.Size = New System.Drawing.Size(258, 38)
        Me.OrdenarPorCreaciónToolStripMenuItem.Text = "Ordenar por Creación"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(255, 6)
        '
        'BuscarLocalidadToolStripMenuItem1
        '
        Me.BuscarLocalidadToolStripMenuItem1.Image = CType(resources.GetObject("BuscarLocalidadToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.BuscarLocalidadToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BuscarLocalidadToolStripMenuItem1.Name = "BuscarLocalidadToolStripMenuItem1"
        Me.BuscarLocalidadToolStripMenuItem1.Size = New System.Drawing.Size(258, 38)
        Me.BuscarLocalidadToolStripMenuItem1.Text = "Buscar Localidad..."
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(255, 6)
        '
        'ListarTodasLasLocalidadesToolStripMenuItem
        '
        Me.ListarTodasLasLocalidadesToolStripMenuItem.Image = CType(resources.GetObject("ListarTodasLasLocalidadesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ListarTodasLasLocalidadesToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ListarTodasLasLocalidadesToolStripMenuItem.Name = "ListarTodasLasLocalidadesToolStripMenuItem"
        Me.ListarTodasLasLocalidadesToolStripMenuItem.Size = New System.Drawing.Size(258, 38)
        Me.ListarTodasLasLocalidadesToolStripMenuItem.Text = "&Listar todas las localidades"
        '
        'txt_LOCALIDADES_NOMBRE_IMPRESO
        '
        Me.txt_LOCALIDADES_NOMBRE_IMPRESO.Location = New System.Drawing.Point(241, 90)
        Me.txt_LOCALIDADES_NOMBRE_IMPRESO.Name = "txt_LOCALIDADES_NOMBRE_IMPRESO"
        Me.txt_LOCALIDADES_NOMBRE_IMPRESO.Size = New System.Drawing.Size(379, 20)
        Me.txt_LOCALIDADES_NOMBRE_IMPRESO.TabIndex = 2
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(238, 74)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(101, 13)
        Me.Label154.TabIndex = 24
        Me.Label154.Text = "Nombre impreso:"
        '
        'ToolStripLOCALIDADES
        '
        Me.ToolStripLOCALIDADES.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonNUEVALOCALIDAD, Me.ToolStripButton3, Me.ToolStripSeparator7, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton14, Me.ToolStripSeparator2, Me.ToolStripButton7, Me.ToolStripSeparator1, Me.ToolStripButton17})
        Me.ToolStripLOCALIDADES.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStripLOCALIDADES.Location = New System.Drawing.Point(3, 3)
        Me.ToolStripLOCALIDADES.Name = "ToolStripLOCALIDADES"
        Me.ToolStripLOCALIDADES.Size = New System.Drawing.Size(1041, 23)
        Me.ToolStripLOCALIDADES.TabIndex = 23
        Me.ToolStripLOCALIDADES.Text = "ToolStrip1"
        '
        'ToolStripButtonNUEVALOCALIDAD
        '
        Me.ToolStripButtonNUEVALOCALIDAD.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonNUEVALOCALIDAD.Image = CType(resources.GetObject("ToolStripButtonNUEVALOCALIDAD.Image"), System.Drawing.Image)
        Me.ToolStripButtonNUEVALOCALIDAD.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNUEVALOCALIDAD.Name = "ToolStripButtonNUEVALOCALIDAD"
        Me.ToolStripButtonNUEVALOCALIDAD.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButtonNUEVALOCALIDAD.Text = "Crear Nueva Localidad"
        Me.ToolStripButtonNUEVALOCALIDAD.ToolTipText = "Crear Nueva Localidad"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton3.Text = "Dar Formato"
        Me.ToolStripButton3.ToolTipText = "Dar Formato"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton5.Text = "Ordenar Localidades Ascendente"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton6.Text = "Ordenar Localidades Descendente"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton14.Image = CType(resources.GetObject("ToolStripButton14.Image"), System.Drawing.Image)
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton14.Text = "Ordenar por Creación."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton7.Text = "Buscar Localidad"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton17.Image = CType(resources.GetObject("ToolStripButton17.Image"), System.Drawing.Image)
        Me.ToolStripButton17.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton17.Text = "Listar todas las localidades."
        '
        'lbl_ID
        '
        Me.lbl_ID.AutoSize = True
        Me.lbl_ID.Location = New System.Drawing.Point(164, 35)
        Me.lbl_ID.Name = "lbl_ID"
        Me.lbl_ID.Size = New System.Drawing.Size(22, 13)
        Me.lbl_ID.TabIndex = 20
        Me.lbl_ID.Text = "Id:"
        Me.lbl_ID.Visible = False
        '
        'txt_ID
        '
        Me.txt_ID.Location = New System.Drawing.Point(192, 32)
        Me.txt_ID.Name = "txt_ID"
        Me.txt_ID.Size = New System.Drawing.Size(40, 20)
        Me.txt_ID.TabIndex = 19
        Me.txt_ID.Visible = False
        '
        'lst_LOCALIDADES
        '
        Me.lst_LOCALIDADES.FormattingEnabled = True
        Me.lst_LOCALIDADES.Location = New System.Drawing.Point(6, 53)
        Me.lst_LOCALIDADES.Name = "lst_LOCALIDADES"
        Me.lst_LOCALIDADES.Size = New System.Drawing.Size(226, 589)
        Me.lst_LOCALIDADES.TabIndex = 0
        Me.lst_LOCALIDADES.TabStop = False
        '
        'chk_OSCURA
        '
        Me.chk_OSCURA.AutoSize = True
        Me.chk_OSCURA.Location = New System.Drawing.Point(540, 53)
        Me.chk_OSCURA.Name = "chk_OSCURA"
        Me.chk_OSCURA.Size = New System.Drawing.Size(66, 17)
        Me.chk_OSCURA.TabIndex = 0
        Me.chk_OSCURA.Text = "Oscura"
        Me.chk_OSCURA.UseVisualStyleBackColor = True
        '
        'btn_LOCALIDADES_GENERAR_CODIGO_INFORM
        '
        Me.btn_LOCALIDADES_GENERAR_CODIGO_INFORM.AutoSize = True
        Me.btn_LOCALIDADES_GENERAR_CODIGO_INFORM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_LOCALIDADES_GENERAR_CODIGO_INFORM.Image = CType(resources.GetObject("btn_LOCALIDADES_GENERAR_CODIGO_INFORM.Image"), System.Drawing.Image)
        Me.btn_LOCALIDADES_GENERAR_CODIGO_INFORM.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btn_LOCALIDADES_GENERAR_CODIGO_INFORM.Location = New System.Drawing.Point(795, 622)
        Me.btn_LOCALIDADES_GENERAR_CODIGO_INFORM.Name = "btn_LOCALIDADES_GENERAR_CODIGO_INFORM"
        Me.btn_LOCALIDADES_GENERAR_CODIGO_INFORM.Size = New System.Drawing.Size(177, 38)
        Me.btn_LOCALIDADES_GENERAR_CODIGO_INFORM.TabIndex = 5
        Me.btn_LOCALIDADES_GENERAR_CODIGO_INFORM.Text = "Generar Código Inform"
        Me.btn_LOCALIDADES_GENERAR_CODIGO_INFORM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_LOCALIDADES_GENERAR_CODIGO_INFORM.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.chk_PUERTA_PUESTO_EL_CERROJO)
        Me.Panel3.Controls.Add(Me.chk_PUERTA_CON_CERROJO)
        Me.Panel3.Controls.Add(Me.chk_PUERTA_NO_APERTURABLE)
        Me.Panel3.Controls.Add(Me.chk_PUERTA_ABIERTA)
        Me.Panel3.Controls.Add(Me.chk_PUERTA)
        Me.Panel3.Location = New System.Drawing.Point(241, 116)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(382, 52)
        Me.Panel3.TabIndex = 16
        '
        'chk_PUERTA_PUESTO_EL_CERROJO
        '
        Me.chk_PUERTA_PUESTO_EL_CERROJO.AutoSize = True
        Me.chk_PUERTA_PUESTO_EL_CERROJO.Location = New System.Drawing.Point(240, 31)
        Me.chk_PUERTA_PUESTO_EL_CERROJO.Name = "chk_PUERTA_PUESTO_EL_CERROJO"
        Me.chk_PUERTA_PUESTO_EL_CERROJO.Size = New System.Drawing.Size(122, 17)
        Me.chk_PUERTA_PUESTO_EL_CERROJO.TabIndex = 5
        Me.chk_PUERTA_PUESTO_EL_CERROJO.Text = "Puesto el cerrojo"
        Me.chk_PUERTA_PUESTO_EL_CERROJO.UseVisualStyleBackColor = True
        Me.chk_PUERTA_PUESTO_EL_CERROJO.Visible = False
        '
        'chk_PUERTA_CON_CERROJO
        '
        Me.chk_PUERTA_CON_CERROJO.AutoSize = True
        Me.chk_PUERTA_CON_CERROJO.Location = New System.Drawing.Point(240, 8)
        Me.chk_PUERTA_CON_CERROJO.Name = "chk_PUERTA_CON_CERROJO"
        Me.chk_PUERTA_CON_CERROJO.Size = New System.Drawing.Size(91, 17)
        Me.chk_PUERTA_CON_CERROJO.TabIndex = 4
        Me.chk_PUERTA_CON_CERROJO.Text = "Con cerrojo"
        Me.chk_PUERTA_CON_CERROJO.UseVisualStyleBackColor = True
        Me.chk_PUERTA_CON_CERROJO.Visible = False
        '
        'chk_PUERTA_NO_APERTURABLE
        '
        Me.chk_PUERTA_NO_APERTURABLE.AutoSize = True
        Me.chk_PUERTA_NO_APERTURABLE.Location = New System.Drawing.Point(107, 8)
        Me.chk_PUERTA_NO_APERTURABLE.Name = "chk_PUERTA_NO_APERTURABLE"
        Me.chk_PUERTA_NO_APERTURABLE.Size = New System.Drawing.Size(111, 17)
        Me.chk_PUERTA_NO_APERTURABLE.TabIndex = 3
        Me.chk_PUERTA_NO_APERTURABLE.Text = "No Aperturable"
        Me.chk_PUERTA_NO_APERTURABLE.UseVisualStyleBackColor = True
        Me.chk_PUERTA_NO_APERTURABLE.Visible = False
        '
        'chk_PUERTA_ABIERTA
        '
        Me.chk_PUERTA_ABIERTA.AutoSize = True
        Me.chk_PUERTA_ABIERTA.Location = New System.Drawing.Point(107, 31)
        Me.chk_PUERTA_ABIERTA.Name = "chk_PUERTA_ABIERTA"
        Me.chk_PUERTA_ABIERTA.Size = New System.Drawing.Size(66, 17)
        Me.chk_PUERTA_ABIERTA.TabIndex = 2
        Me.chk_PUERTA_ABIERTA.Text = "Abierta"
        Me.chk_PUERTA_ABIERTA.UseVisualStyleBackColor = True
        Me.chk_PUERTA_ABIERTA.Visible = False
        '
        'chk_PUERTA
        '
        Me.chk_PUERTA.AutoSize = True
        Me.chk_PUERTA.Location = New System.Drawing.Point(3, 8)
        Me.chk_PUERTA.Name = "chk_PUERTA"
        Me.chk_PUERTA.Size = New System.Drawing.Size(63, 17)
        Me.chk_PUERTA.TabIndex = 1
        Me.chk_PUERTA.Text = "Puerta"
        Me.chk_PUERTA.UseVisualStyleBackColor = True
        '
        'lbl_RUTA_DEL_GRAFICO_LOCALIDAD
        '
        Me.lbl_RUTA_DEL_GRAFICO_LOCALIDAD.AutoSize = True
        Me.lbl_RUTA_DEL_GRAFICO_LOCALIDAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_RUTA_DEL_GRAFICO_LOCALIDAD.Location = New System.Drawing.Point(635, 251)
        Me.lbl_RUTA_DEL_GRAFICO_LOCALIDAD.Name = "lbl_RUTA_DEL_GRAFICO_LOCALIDAD"
        Me.lbl_RUTA_DEL_GRAFICO_LOCALIDAD.Size = New System.Drawing.Size(0, 16)
        Me.lbl_RUTA_DEL_GRAFICO_LOCALIDAD.TabIndex = 15
        '
        'btn_ELIMINAR_GRAFICO_LOCALIDAD
        '
        Me.btn_ELIMINAR_GRAFICO_LOCALIDAD.Location = New System.Drawing.Point(629, 270)
        Me.btn_ELIMINAR_GRAFICO_LOCALIDAD.Name = "btn_ELIMINAR_GRAFICO_LOCALIDAD"
        Me.btn_ELIMINAR_GRAFICO_LOCALIDAD.Size = New System.Drawing.Size(335, 27)
        Me.btn_ELIMINAR_GRAFICO_LOCALIDAD.TabIndex = 14
        Me.btn_ELIMINAR_GRAFICO_LOCALIDAD.Text = "Eliminar el gráfico"
        Me.btn_ELIMINAR_GRAFICO_LOCALIDAD.UseVisualStyleBackColor = True
        '
        'PictureBox_GRAFICO_LOCALIDAD
        '
        Me.PictureBox_GRAFICO_LOCALIDAD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_GRAFICO_LOCALIDAD.Location = New System.Drawing.Point(629, 55)
        Me.PictureBox_GRAFICO_LOCALIDAD.Name = "PictureBox_GRAFICO_LOCALIDAD"
        Me.PictureBox_GRAFICO_LOCALIDAD.Size = New System.Drawing.Size(335, 192)
        Me.PictureBox_GRAFICO_LOCALIDAD.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_GRAFICO_LOCALIDAD.TabIndex = 13
        Me.PictureBox_GRAFICO_LOCALIDAD.TabStop = False
    End Sub

End Class
