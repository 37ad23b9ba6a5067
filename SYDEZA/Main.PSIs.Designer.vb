Partial Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.txt_Objeto_Instead_Taking.Location = New System.Drawing.Point(112, 45)
        Me.txt_Objeto_Instead_Taking.Name = "txt_Objeto_Instead_Taking"
        Me.txt_Objeto_Instead_Taking.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Taking.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 48)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(44, 13)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "Coger:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(109, 29)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 13)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Haz:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 29)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 13)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "En Lugar de:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 13)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Objeto:"
        '
        'txt_Nombre_Objeto1
        '
        Me.txt_Nombre_Objeto1.Enabled = False
        Me.txt_Nombre_Objeto1.Location = New System.Drawing.Point(60, 0)
        Me.txt_Nombre_Objeto1.Name = "txt_Nombre_Objeto1"
        Me.txt_Nombre_Objeto1.Size = New System.Drawing.Size(164, 20)
        Me.txt_Nombre_Objeto1.TabIndex = 0
        '
        'Objetos_Acciones_Instead_II
        '
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label155)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label149)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Button10)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.TextBox52)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label61)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.TextBox53)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label62)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.TextBox54)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label63)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.TextBox49)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label58)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.TextBox50)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label59)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.TextBox51)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label60)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.TextBox46)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label55)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.TextBox47)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label56)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.TextBox48)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label57)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.TextBox43)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label52)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.TextBox44)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label53)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.TextBox45)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label54)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.TextBox42)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label51)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.TextBox41)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label50)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label49)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.txt_Nombre_ObjetoII)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.txt_Objeto_Instead_Removing_From)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label45)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label46)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label47)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.Label48)
        Me.Objetos_Acciones_Instead_II.Controls.Add(Me.txt_Nombre_Objeto2)
        Me.Objetos_Acciones_Instead_II.Location = New System.Drawing.Point(4, 22)
        Me.Objetos_Acciones_Instead_II.Name = "Objetos_Acciones_Instead_II"
        Me.Objetos_Acciones_Instead_II.Size = New System.Drawing.Size(964, 669)
        Me.Objetos_Acciones_Instead_II.TabIndex = 2
        Me.Objetos_Acciones_Instead_II.Text = "En lugar de (II)"
        Me.Objetos_Acciones_Instead_II.UseVisualStyleBackColor = True
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.Red
        Me.Label155.Location = New System.Drawing.Point(295, 551)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(360, 108)
        Me.Label155.TabIndex = 61
        Me.Label155.Text = "TO-DO"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(52, 478)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(883, 73)
        Me.Label149.TabIndex = 60
        Me.Label149.Text = "Esta pestaña aún no funciona"
        '
        'Button10
        '
        Me.Button10.AutoSize = True
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button10.Location = New System.Drawing.Point(775, 25)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(177, 38)
        Me.Button10.TabIndex = 59
        Me.Button10.Text = "Generar Código Inform"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(110, 443)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(842, 20)
        Me.TextBox52.TabIndex = 41
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(4, 446)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(83, 13)
        Me.Label61.TabIndex = 40
        Me.Label61.Text = "Poner algo a:"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(129, 417)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(823, 20)
        Me.TextBox53.TabIndex = 39
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(4, 420)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(119, 13)
        Me.Label62.TabIndex = 38
        Me.Label62.Text = "Empujar algo hacia:"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(110, 391)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(842, 20)
        Me.TextBox54.TabIndex = 37
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(4, 394)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(79, 13)
        Me.Label63.TabIndex = 36
        Me.Label63.Text = "Pedir algo a:"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(138, 362)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(813, 20)
        Me.TextBox49.TabIndex = 35
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(3, 365)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(129, 13)
        Me.Label58.TabIndex = 34
        Me.Label58.Text = "Preguntar algo sobre:"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(109, 336)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(842, 20)
        Me.TextBox50.TabIndex = 33
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(3, 339)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(87, 13)
        Me.Label59.TabIndex = 32
        Me.Label59.Text = "Contar algo a:"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(120, 310)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(831, 20)
        Me.TextBox51.TabIndex = 31
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(3, 313)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(111, 13)
        Me.Label60.TabIndex = 30
        Me.Label60.Text = "Responder algo a:"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(109, 281)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(842, 20)
        Me.TextBox46.TabIndex = 29
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(3, 284)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(87, 13)
        Me.Label55.TabIndex = 28
        Me.Label55.Text = "Arrojar algo a:"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(109, 255)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(842, 20)
        Me.TextBox47.TabIndex = 27
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(3, 258)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(92, 13)
        Me.Label56.TabIndex = 26
        Me.Label56.Text = "Mostrar algo a:"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(109, 229)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(842, 20)
        Me.TextBox48.TabIndex = 25
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(3, 232)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(70, 13)
        Me.Label57.TabIndex = 24
        Me.Label57.Text = "Dar algo a:"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(144, 199)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(807, 20)
        Me.TextBox43.TabIndex = 23
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(3, 202)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(135, 13)
        Me.Label52.TabIndex = 22
        Me.Label52.Text = "Desbloquear algo con:"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(144, 173)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(807, 20)
        Me.TextBox44.TabIndex = 21
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(3, 176)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(114, 13)
        Me.Label53.TabIndex = 20
        Me.Label53.Text = "Bloquear algo con:"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(144, 147)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(807, 20)
        Me.TextBox45.TabIndex = 19
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(3, 150)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(124, 13)
        Me.Label54.TabIndex = 18
        Me.Label54.Text = "Consutar algo sobre:"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(109, 121)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(842, 20)
        Me.TextBox42.TabIndex = 17
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(3, 124)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(89, 13)
        Me.Label51.TabIndex = 16
        Me.Label51.Text = "Meter algo en:"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(109, 95)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(842, 20)
        Me.TextBox41.TabIndex = 15
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(3, 98)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(90, 13)
        Me.Label50.TabIndex = 14
        Me.Label50.Text = "Poner algo en:"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(269, 19)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(60, 13)
        Me.Label49.TabIndex = 13
        Me.Label49.Text = "Objeto II:"
        '
        'txt_Nombre_ObjetoII
        '
        Me.txt_Nombre_ObjetoII.Location = New System.Drawing.Point(331, 16)
        Me.txt_Nombre_ObjetoII.Name = "txt_Nombre_ObjetoII"
        Me.txt_Nombre_ObjetoII.Size = New System.Drawing.Size(164, 20)
        Me.txt_Nombre_ObjetoII.TabIndex = 12
        '
        'txt_Objeto_Instead_Removing_From
        '
        Me.txt_Objeto_Instead_Removing_From.Location = New System.Drawing.Point(109, 69)
        Me.txt_Objeto_Instead_Removing_From.Name = "txt_Objeto_Instead_Removing_From"
        Me.txt_Objeto_Instead_Removing_From.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Removing_From.TabIndex = 11
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(3, 72)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(90, 13)
        Me.Label45.TabIndex = 10
        Me.Label45.Text = "Sacar algo de:"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(106, 44)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(33, 13)
        Me.Label46.TabIndex = 9
        Me.Label46.Text = "Haz:"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(3, 44)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(80, 13)
        Me.Label47.TabIndex = 8
        Me.Label47.Text = "En Lugar de:"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(3, 19)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(56, 13)
        Me.Label48.TabIndex = 7
        Me.Label48.Text = "Objeto I:"
        '
        'txt_Nombre_Objeto2
        '
        Me.txt_Nombre_Objeto2.Enabled = False
        Me.txt_Nombre_Objeto2.Location = New System.Drawing.Point(65, 16)
        Me.txt_Nombre_Objeto2.Name = "txt_Nombre_Objeto2"
        Me.txt_Nombre_Objeto2.Size = New System.Drawing.Size(164, 20)
        Me.txt_Nombre_Objeto2.TabIndex = 6
        '
        'TabPSIs
        '
        Me.TabPSIs.Controls.Add(Me.TabControlPSIS)
        Me.TabPSIs.Location = New System.Drawing.Point(4, 25)
        Me.TabPSIs.Name = "TabPSIs"
        Me.TabPSIs.Size = New System.Drawing.Size(1047, 694)
        Me.TabPSIs.TabIndex = 3
        Me.TabPSIs.Text = "PSIs"
        Me.TabPSIs.UseVisualStyleBackColor = True
        '
        'TabControlPSIS
        '
        Me.TabControlPSIS.Controls.Add(Me.TabPagePSI_PROPIEDADES)
        Me.TabControlPSIS.Controls.Add(Me.TabPagePSI_RESPUESTAS_A_TOPICOS)
        Me.TabControlPSIS.Controls.Add(Me.TabPagePSI_RESPUESTAS_ALEATORIAS)
        Me.TabControlPSIS.Controls.Add(Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS)
        Me.TabControlPSIS.Controls.Add(Me.TabPagePSI_INSTEADS)
        Me.TabControlPSIS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPSIS.Location = New System.Drawing.Point(0, 0)
        Me.TabControlPSIS.Name = "TabControlPSIS"
        Me.TabControlPSIS.SelectedIndex = 0
        Me.TabControlPSIS.Size = New System.Drawing.Size(1047, 694)
        Me.TabControlPSIS.TabIndex = 0
        '
        'TabPagePSI_PROPIEDADES
        '
        Me.TabPagePSI_PROPIEDADES.ContextMenuStrip = Me.ContextMenuStripPSI
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.txt_ID_PSI)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.GroupBox5)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.ToolStripPSIs)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.cbo_LOCALIZACION_PSI)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.lbl_RUTA_DEL_GRAFICO_PSIs)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.btn_ELIMINAR_GRAFICO_PSI)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.PictureBox_GRAFICO_PSIS)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.Label67)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.lst_PSIS)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.txt_PRERESPUESTAS_ALEATORIAS_PSIs)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.txt_PSI_DESCRIPCION_INICIAL)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.lbl_PSI_DESCRIPCION_INICIAL)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.txt_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.lbl_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.lbl_PSI_APARIENCIA_INICIAL)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.txt_PSI_APARIENCIA_INICIAL)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.lbl_PSI_NOMBRE_IMPRESO)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.txt_PSI_NOMBRE_IMPRESO)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.GroupBox7)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.datagrid_PRERESPUESTAS_ALEATORIAS_PSIs)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.datagrid_RESPUESTAS_ALEATORIAS_PSIs)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.lbl_RESPUESTAS_ALEATORIAS)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.lbl_LOCALIZACIÓN_PSI)
        Me.TabPagePSI_PROPIEDADES.Controls.Add(Me.btn_PSIS_VER_TEXTO)
        Me.TabPagePSI_PROPIEDADES.Location = New System.Drawing.Point(4, 22)
        Me.TabPagePSI_PROPIEDADES.Name = "TabPagePSI_PROPIEDADES"
        Me.TabPagePSI_PROPIEDADES.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPagePSI_PROPIEDADES.Size = New System.Drawing.Size(1039, 668)
        Me.TabPagePSI_PROPIEDADES.TabIndex = 0
        Me.TabPagePSI_PROPIEDADES.Text = "Propiedades"
        Me.TabPagePSI_PROPIEDADES.UseVisualStyleBackColor = True
        '
        'ContextMenuStripPSI
        '
        Me.ContextMenuStripPSI.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoPSIToolStripMenuItem, Me.DarFormatoToolStripMenuItem2, Me.ToolStripMenuItem18, Me.OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem1, Me.OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem1, Me.OrdenarPSIsPorCreaciónToolStripMenuItem, Me.ToolStripMenuItem19, Me.BuscarPSIToolStripMenuItem, Me.ToolStripMenuItem21, Me.ListarTodosLosPSIsToolStripMenuItem})
        Me.ContextMenuStripPSI.Name = "ContextMenuStripPSI"
        Me.ContextMenuStripPSI.Size = New System.Drawing.Size(330, 288)
        '
        'NuevoPSIToolStripMenuItem
        '
        Me.NuevoPSIToolStripMenuItem.Image = CType(resources.GetObject("NuevoPSIToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NuevoPSIToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NuevoPSIToolStripMenuItem.Name = "NuevoPSIToolStripMenuItem"
        Me.NuevoPSIToolStripMenuItem.Size = New System.Drawing.Size(329, 38)
        Me.NuevoPSIToolStripMenuItem.Text = "Nuevo PSI"
        '
        'DarFormatoToolStripMenuItem2
        '
        Me.DarFormatoToolStripMenuItem2.Image = CType(resources.GetObject("DarFormatoToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.DarFormatoToolStripMenuItem2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DarFormatoToolStripMenuItem2.Name = "DarFormatoToolStripMenuItem2"
        Me.DarFormatoToolStripMenuItem2.Size = New System.Drawing.Size(329, 38)
        Me.DarFormatoToolStripMenuItem2.Text = "Dar Formato"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(326, 6)
        '
        'OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem1
        '
        Me.OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem1.Image = CType(resources.GetObject("OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem1.Name = "OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem1"
        Me.OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem1.Size = New System.Drawing.Size(329, 38)
        Me.OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem1.Text = "Ordenar Objetos Alfabéticamente &Ascendente"
        '
        'OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem1
        '
        Me.OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem1.Image = CType(resources.GetObject("OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem1.Name = "OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem1"
        Me.OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem1.Size = New System.Drawing.Size(329, 38)
        Me.OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem1.Text = "Ordenar Objetos Alfabéticamente &Descendente"
        '
        'OrdenarPSIsPorCreaciónToolStripMenuItem
        '
        Me.OrdenarPSIsPorCreaciónToolStripMenuItem.Image = CType(resources.GetObject("OrdenarPSIsPorCreaciónToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OrdenarPSIsPorCreaciónToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OrdenarPSIsPorCreaciónToolStripMenuItem.Name = "OrdenarPSIsPorCreaciónToolStripMenuItem"
        Me.OrdenarPSIsPorCreaciónToolStripMenuItem.Size = New System.Drawing.Size(329, 38)
        Me.OrdenarPSIsPorCreaciónToolStripMenuItem.Text = "Ordenar PSIs por Creación"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(326, 6)
        '
        'BuscarPSIToolStripMenuItem
        '
        Me.BuscarPSIToolStripMenuItem.Image = CType(resources.GetObject("BuscarPSIToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BuscarPSIToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BuscarPSIToolStripMenuItem.Name = "BuscarPSIToolStripMenuItem"
        Me.BuscarPSIToolStripMenuItem.Size = New System.Drawing.Size(329, 38)
        Me.BuscarPSIToolStripMenuItem.Text = "Buscar PSI..."
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(326, 6)
        '
        'ListarTodosLosPSIsToolStripMenuItem
        '
        Me.ListarTodosLosPSIsToolStripMenuItem.Image = CType(resources.GetObject("ListarTodosLosPSIsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ListarTodosLosPSIsToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ListarTodosLosPSIsToolStripMenuItem.Name = "ListarTodosLosPSIsToolStripMenuItem"
        Me.ListarTodosLosPSIsToolStripMenuItem.Size = New System.Drawing.Size(329, 38)
        Me.ListarTodosLosPSIsToolStripMenuItem.Text = "Listar todos los PSIs"
        '
        'txt_ID_PSI
        '
        Me.txt_ID_PSI.Location = New System.Drawing.Point(223, 6)
        Me.txt_ID_PSI.Name = "txt_ID_PSI"
        Me.txt_ID_PSI.Size = New System.Drawing.Size(51, 20)
        Me.txt_ID_PSI.TabIndex = 63
        Me.txt_ID_PSI.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.GroupBox4)
        Me.GroupBox5.Location = New System.Drawing.Point(466, 72)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(204, 65)
        Me.GroupBox5.TabIndex = 62
        Me.GroupBox5.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btn_PSIS_Sinonimos)
        Me.GroupBox4.Location = New System.Drawing.Point(53, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(93, 43)
        Me.GroupBox4.TabIndex = 61
        Me.GroupBox4.TabStop = False
        '
        'btn_PSIS_Sinonimos
        '
        Me.btn_PSIS_Sinonimos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_PSIS_Sinonimos.Location = New System.Drawing.Point(6, 10)
        Me.btn_PSIS_Sinonimos.Name = "btn_PSIS_Sinonimos"
        Me.btn_PSIS_Sinonimos.Size = New System.Drawing.Size(82, 28)
        Me.btn_PSIS_Sinonimos.TabIndex = 52
        Me.btn_PSIS_Sinonimos.Text = "Sinónimos"
        Me.btn_PSIS_Sinonimos.UseVisualStyleBackColor = True
        '
        'ToolStripPSIs
        '
        Me.ToolStripPSIs.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonNUEVO_PSI, Me.ToolStripButton4, Me.ToolStripSeparator11, Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripButton16, Me.ToolStripSeparator12, Me.ToolStripButton13, Me.ToolStripSeparator13, Me.ToolStripButton19})
        Me.ToolStripPSIs.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStripPSIs.Location = New System.Drawing.Point(3, 3)
        Me.ToolStripPSIs.Name = "ToolStripPSIs"
        Me.ToolStripPSIs.Size = New System.Drawing.Size(1033, 23)
        Me.ToolStripPSIs.TabIndex = 60
        Me.ToolStripPSIs.Text = "ToolStrip1"
        '
        'ToolStripButtonNUEVO_PSI
        '
        Me.ToolStripButtonNUEVO_PSI.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonNUEVO_PSI.Image = CType(resources.GetObject("ToolStripButtonNUEVO_PSI.Image"), System.Drawing.Image)
        Me.ToolStripButtonNUEVO_PSI.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNUEVO_PSI.Name = "ToolStripButtonNUEVO_PSI"
        Me.ToolStripButtonNUEVO_PSI.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButtonNUEVO_PSI.Text = "Crear Nuevo PSI"
        Me.ToolStripButtonNUEVO_PSI.ToolTipText = "Crear Nuevo PSI"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton4.Text = "Dar Formato"
        Me.ToolStripButton4.ToolTipText = "Dar Formato"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton11.Text = "Ordenar PSIs Alfabéticamente Ascendente"
        Me.ToolStripButton11.ToolTipText = "Ordenar PSIs Alfabéticamente Ascendente"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton12.Text = "Ordenar PSIs Alfabéticamente Descendente"
        Me.ToolStripButton12.ToolTipText = "Ordenar PSIs Alfabéticamente Descendente"
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton16.Image = CType(resources.GetObject("ToolStripButton16.Image"), System.Drawing.Image)
        Me.ToolStripButton16.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton16.Text = "Ordenar PSIs por Creación"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton13.Text = "Buscar PSI"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton19.Image = CType(resources.GetObject("ToolStripButton19.Image"), System.Drawing.Image)
        Me.ToolStripButton19.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton19.Text = "Listar todos los PSIs"
        '
        'cbo_LOCALIZACION_PSI
        '
        Me.cbo_LOCALIZACION_PSI.FormattingEnabled = True
        Me.cbo_LOCALIZACION_PSI.Location = New System.Drawing.Point(466, 49)
        Me.cbo_LOCALIZACION_PSI.Name = "cbo_LOCALIZACION_PSI"
        Me.cbo_LOCALIZACION_PSI.Size = New System.Drawing.Size(204, 21)
        Me.cbo_LOCALIZACION_PSI.TabIndex = 59
        '
        'lbl_RUTA_DEL_GRAFICO_PSIs
        '
        Me.lbl_RUTA_DEL_GRAFICO_PSIs.AutoSize = True
        Me.lbl_RUTA_DEL_GRAFICO_PSIs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_RUTA_DEL_GRAFICO_PSIs.Location = New System.Drawing.Point(683, 205)
        Me.lbl_RUTA_DEL_GRAFICO_PSIs.Name = "lbl_RUTA_DEL_GRAFICO_PSIs"
        Me.lbl_RUTA_DEL_GRAFICO_PSIs.Size = New System.Drawing.Size(0, 16)
        Me.lbl_RUTA_DEL_GRAFICO_PSIs.TabIndex = 58
        '
        'btn_ELIMINAR_GRAFICO_PSI
        '
        Me.btn_ELIMINAR_GRAFICO_PSI.Location = New System.Drawing.Point(686, 226)
        Me.btn_ELIMINAR_GRAFICO_PSI.Name = "btn_ELIMINAR_GRAFICO_PSI"
        Me.btn_ELIMINAR_GRAFICO_PSI.Size = New System.Drawing.Size(274, 27)
        Me.btn_ELIMINAR_GRAFICO_PSI.TabIndex = 57
        Me.btn_ELIMINAR_GRAFICO_PSI.Text = "Eliminar el gráfico"
        Me.btn_ELIMINAR_GRAFICO_PSI.UseVisualStyleBackColor = True
        '
        'PictureBox_GRAFICO_PSIS
        '
        Me.PictureBox_GRAFICO_PSIS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_GRAFICO_PSIS.Location = New System.Drawing.Point(686, 48)
        Me.PictureBox_GRAFICO_PSIS.Name = "PictureBox_GRAFICO_PSIS"
        Me.PictureBox_GRAFICO_PSIS.Size = New System.Drawing.Size(274, 153)
        Me.PictureBox_GRAFICO_PSIS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_GRAFICO_PSIS.TabIndex = 56
        Me.PictureBox_GRAFICO_PSIS.TabStop = False
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(683, 32)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(277, 13)
        Me.Label67.TabIndex = 55
        Me.Label67.Text = "Para asociar un gráfico haz clic en el recuadro:"
        '
        'lst_PSIS
        '
        Me.lst_PSIS.FormattingEnabled = True
        Me.lst_PSIS.Location = New System.Drawing.Point(6, 91)
        Me.lst_PSIS.Name = "lst_PSIS"
        Me.lst_PSIS.Size = New System.Drawing.Size(151, 550)
        Me.lst_PSIS.TabIndex = 54
        '
        'txt_PRERESPUESTAS_ALEATORIAS_PSIs
        '
        Me.txt_PRERESPUESTAS_ALEATORIAS_PSIs.AutoSize = True
        Me.txt_PRERESPUESTAS_ALEATORIAS_PSIs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_PRERESPUESTAS_ALEATORIAS_PSIs.Location = New System.Drawing.Point(163, 562)
        Me.txt_PRERESPUESTAS_ALEATORIAS_PSIs.Name = "txt_PRERESPUESTAS_ALEATORIAS_PSIs"
        Me.txt_PRERESPUESTAS_ALEATORIAS_PSIs.Size = New System.Drawing.Size(160, 13)
        Me.txt_PRERESPUESTAS_ALEATORIAS_PSIs.TabIndex = 50
        Me.txt_PRERESPUESTAS_ALEATORIAS_PSIs.Text = "Pre-Respuestas Aleatorias:"
        Me.txt_PRERESPUESTAS_ALEATORIAS_PSIs.Visible = False
        '
        'txt_PSI_DESCRIPCION_INICIAL
        '
        Me.txt_PSI_DESCRIPCION_INICIAL.Location = New System.Drawing.Point(166, 277)
        Me.txt_PSI_DESCRIPCION_INICIAL.Multiline = True
        Me.txt_PSI_DESCRIPCION_INICIAL.Name = "txt_PSI_DESCRIPCION_INICIAL"
        Me.txt_PSI_DESCRIPCION_INICIAL.Size = New System.Drawing.Size(794, 115)
        Me.txt_PSI_DESCRIPCION_INICIAL.TabIndex = 45
        '
        'lbl_PSI_DESCRIPCION_INICIAL
        '
        Me.lbl_PSI_DESCRIPCION_INICIAL.AutoSize = True
        Me.lbl_PSI_DESCRIPCION_INICIAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PSI_DESCRIPCION_INICIAL.Location = New System.Drawing.Point(165, 261)
        Me.lbl_PSI_DESCRIPCION_INICIAL.Name = "lbl_PSI_DESCRIPCION_INICIAL"
        Me.lbl_PSI_DESCRIPCION_INICIAL.Size = New System.Drawing.Size(116, 13)
        Me.lbl_PSI_DESCRIPCION_INICIAL.TabIndex = 47
        Me.lbl_PSI_DESCRIPCION_INICIAL.Text = "Descripción Inicial:"
        '
        'txt_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO
        '
        Me.txt_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO.Location = New System.Drawing.Point(166, 411)
        Me.txt_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO.Multiline = True
        Me.txt_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO.Name = "txt_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO"
        Me.txt_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO.Size = New System.Drawing.Size(794, 140)
        Me.txt_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO.TabIndex = 46
        '
        'lbl_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO
        '
        Me.lbl_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO.AutoSize = True
        Me.lbl_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO.Location = New System.Drawing.Point(163, 395)
        Me.lbl_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO.Name = "lbl_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO"
        Me.lbl_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO.Size = New System.Drawing.Size(229, 13)
        Me.lbl_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO.TabIndex = 44
        Me.lbl_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO.Text = "Descripción una vez examinado el PSI:"
        '
        'lbl_PSI_APARIENCIA_INICIAL
        '
        Me.lbl_PSI_APARIENCIA_INICIAL.AutoSize = True
        Me.lbl_PSI_APARIENCIA_INICIAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PSI_APARIENCIA_INICIAL.Location = New System.Drawing.Point(165, 127)
        Me.lbl_PSI_APARIENCIA_INICIAL.Name = "lbl_PSI_APARIENCIA_INICIAL"
        Me.lbl_PSI_APARIENCIA_INICIAL.Size = New System.Drawing.Size(109, 13)
        Me.lbl_PSI_APARIENCIA_INICIAL.TabIndex = 41
        Me.lbl_PSI_APARIENCIA_INICIAL.Text = "Apariencia Inicial:"
        '
        'txt_PSI_APARIENCIA_INICIAL
        '
        Me.txt_PSI_APARIENCIA_INICIAL.Location = New System.Drawing.Point(166, 143)
        Me.txt_PSI_APARIENCIA_INICIAL.Multiline = True
        Me.txt_PSI_APARIENCIA_INICIAL.Name = "txt_PSI_APARIENCIA_INICIAL"
        Me.txt_PSI_APARIENCIA_INICIAL.Size = New System.Drawing.Size(504, 110)
        Me.txt_PSI_APARIENCIA_INICIAL.TabIndex = 43
        '
        'lbl_PSI_NOMBRE_IMPRESO
        '
        Me.lbl_PSI_NOMBRE_IMPRESO.AutoSize = True
        Me.lbl_PSI_NOMBRE_IMPRESO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PSI_NOMBRE_IMPRESO.Location = New System.Drawing.Point(165, 87)
        Me.lbl_PSI_NOMBRE_IMPRESO.Name = "lbl_PSI_NOMBRE_IMPRESO"
        Me.lbl_PSI_NOMBRE_IMPRESO.Size = New System.Drawing.Size(102, 13)
        Me.lbl_PSI_NOMBRE_IMPRESO.TabIndex = 40
        Me.lbl_PSI_NOMBRE_IMPRESO.Text = "Nombre Impreso:"
        '
        'txt_PSI_NOMBRE_IMPRESO
        '
        Me.txt_PSI_NOMBRE_IMPRESO.Location = New System.Drawing.Point(166, 103)
        Me.txt_PSI_NOMBRE_IMPRESO.Name = "txt_PSI_NOMBRE_IMPRESO"
        Me.txt_PSI_NOMBRE_IMPRESO.Size = New System.Drawing.Size(291, 20)
        Me.txt_PSI_NOMBRE_IMPRESO.TabIndex = 42
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.rbt_Animal)
        Me.GroupBox7.Controls.Add(Me.rbt_Mujer)
        Me.GroupBox7.Controls.Add(Me.rbt_Hombre)
        Me.GroupBox7.Controls.Add(Me.lbl_Nombre_Psi)
        Me.GroupBox7.Controls.Add(Me.txt_Nombre_PSI)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(6, 28)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(451, 56)
        Me.GroupBox7.TabIndex = 34
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Seres"
        '
        'rbt_Animal
        '
        Me.rbt_Animal.AutoSize = True
        Me.rbt_Animal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbt_Animal.Location = New System.Drawing.Point(377, 24)
        Me.rbt_Animal.Name = "rbt_Animal"
        Me.rbt_Animal.Size = New System.Drawing.Size(56, 17)
        Me.rbt_Animal.TabIndex = 18
        Me.rbt_Animal.TabStop = True
        Me.rbt_Animal.Text = "Animal"
        Me.rbt_Animal.UseVisualStyleBackColor = True
        '
        'rbt_Mujer
        '
        Me.rbt_Mujer.AutoSize = True
        Me.rbt_Mujer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbt_Mujer.Location = New System.Drawing.Point(317, 24)
        Me.rbt_Mujer.Name = "rbt_Mujer"
        Me.rbt_Mujer.Size = New System.Drawing.Size(51, 17)
        Me.rbt_Mujer.TabIndex = 17
        Me.rbt_Mujer.TabStop = True
        Me.rbt_Mujer.Text = "Mujer"
        Me.rbt_Mujer.UseVisualStyleBackColor = True
        '
        'rbt_Hombre
        '
        Me.rbt_Hombre.AutoSize = True
        Me.rbt_Hombre.Checked = True
        Me.rbt_Hombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbt_Hombre.Location = New System.Drawing.Point(249, 24)
        Me.rbt_Hombre.Name = "rbt_Hombre"
        Me.rbt_Hombre.Size = New System.Drawing.Size(62, 17)
        Me.rbt_Hombre.TabIndex = 16
        Me.rbt_Hombre.TabStop = True
        Me.rbt_Hombre.Text = "Hombre"
        Me.rbt_Hombre.UseVisualStyleBackColor = True
        '
        'lbl_Nombre_Psi
        '
        Me.lbl_Nombre_Psi.AutoSize = True
        Me.lbl_Nombre_Psi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Nombre_Psi.Location = New System.Drawing.Point(9, 24)
        Me.lbl_Nombre_Psi.Name = "lbl_Nombre_Psi"
        Me.lbl_Nombre_Psi.Size = New System.Drawing.Size(54, 13)
        Me.lbl_Nombre_Psi.TabIndex = 14
        Me.lbl_Nombre_Psi.Text = "Nombre:"
        '
        'txt_Nombre_PSI
        '
        Me.txt_Nombre_PSI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txt_Nombre_PSI.Location = New System.Drawing.Point(63, 21)
        Me.txt_Nombre_PSI.Name = "txt_Nombre_PSI"
        Me.txt_Nombre_PSI.Size = New System.Drawing.Size(164, 20)
        Me.txt_Nombre_PSI.TabIndex = 15
        '
        'datagrid_PRERESPUESTAS_ALEATORIAS_PSIs
        '
        Me.datagrid_PRERESPUESTAS_ALEATORIAS_PSIs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.datagrid_PRERESPUESTAS_ALEATORIAS_PSIs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrid_PRERESPUESTAS_ALEATORIAS_PSIs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.datagrid_PRERESPUESTAS_ALEATORIAS_PSIs.Location = New System.Drawing.Point(168, 588)
        Me.datagrid_PRERESPUESTAS_ALEATORIAS_PSIs.Name = "datagrid_PRERESPUESTAS_ALEATORIAS_PSIs"
        Me.datagrid_PRERESPUESTAS_ALEATORIAS_PSIs.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.datagrid_PRERESPUESTAS_ALEATORIAS_PSIs.RowHeadersVisible = False
        Me.datagrid_PRERESPUESTAS_ALEATORIAS_PSIs.Size = New System.Drawing.Size(65, 53)
        Me.datagrid_PRERESPUESTAS_ALEATORIAS_PSIs.TabIndex = 51
        Me.datagrid_PRERESPUESTAS_ALEATORIAS_PSIs.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.HeaderText = "Respuesta"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'datagrid_RESPUESTAS_ALEATORIAS_PSIs
        '
        Me.datagrid_RESPUESTAS_ALEATORIAS_PSIs.BorderStyle = System.Windows.Forms.BorderStyle.None
    End Sub
End Class
