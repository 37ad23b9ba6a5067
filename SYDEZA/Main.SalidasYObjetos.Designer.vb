Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar mediante el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))

        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(626, 35)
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
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(241, 627)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(267, 17)
        Me.CheckBox1.TabIndex = 11
        Me.CheckBox1.Text = "Crear la correspondiente salida en la otra dirección."
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.btn_SA)
        Me.Panel2.Controls.Add(Me.btn_BA)
        Me.Panel2.Controls.Add(Me.btn_SU)
        Me.Panel2.Controls.Add(Me.btn_EN)
        Me.Panel2.Controls.Add(Me.cbo_SALIR)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.cbo_BAJAR)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.cbo_SUBIR)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.cbo_ENTRAR)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Location = New System.Drawing.Point(241, 510)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(731, 106)
        Me.Panel2.TabIndex = 10
        '
        'btn_SA
        '
        Me.btn_SA.Location = New System.Drawing.Point(679, 45)
        Me.btn_SA.Name = "btn_SA"
        Me.btn_SA.Size = New System.Drawing.Size(34, 21)
        Me.btn_SA.TabIndex = 35
        Me.btn_SA.Text = "SA"
        Me.btn_SA.UseVisualStyleBackColor = True
        '
        'btn_BA
        '
        Me.btn_BA.Location = New System.Drawing.Point(439, 72)
        Me.btn_BA.Name = "btn_BA"
        Me.btn_BA.Size = New System.Drawing.Size(34, 21)
        Me.btn_BA.TabIndex = 34
        Me.btn_BA.Text = "BA"
        Me.btn_BA.UseVisualStyleBackColor = True
        '
        'btn_SU
        '
        Me.btn_SU.Location = New System.Drawing.Point(439, 25)
        Me.btn_SU.Name = "btn_SU"
        Me.btn_SU.Size = New System.Drawing.Size(34, 21)
        Me.btn_SU.TabIndex = 33
        Me.btn_SU.Text = "SU"
        Me.btn_SU.UseVisualStyleBackColor = True
        '
        'btn_EN
        '
        Me.btn_EN.Location = New System.Drawing.Point(196, 45)
        Me.btn_EN.Name = "btn_EN"
        Me.btn_EN.Size = New System.Drawing.Size(34, 21)
        Me.btn_EN.TabIndex = 32
        Me.btn_EN.Text = "EN"
        Me.btn_EN.UseVisualStyleBackColor = True
        '
        'cbo_SALIR
        '
        Me.cbo_SALIR.FormattingEnabled = True
        Me.cbo_SALIR.Location = New System.Drawing.Point(496, 45)
        Me.cbo_SALIR.Name = "cbo_SALIR"
        Me.cbo_SALIR.Size = New System.Drawing.Size(178, 21)
        Me.cbo_SALIR.TabIndex = 3
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(493, 30)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 13)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "SALIR:"
        '
        'cbo_BAJAR
        '
        Me.cbo_BAJAR.FormattingEnabled = True
        Me.cbo_BAJAR.Location = New System.Drawing.Point(255, 73)
        Me.cbo_BAJAR.Name = "cbo_BAJAR"
        Me.cbo_BAJAR.Size = New System.Drawing.Size(178, 21)
        Me.cbo_BAJAR.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(252, 57)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(50, 13)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "BAJAR:"
        '
        'cbo_SUBIR
        '
        Me.cbo_SUBIR.FormattingEnabled = True
        Me.cbo_SUBIR.Location = New System.Drawing.Point(255, 26)
        Me.cbo_SUBIR.Name = "cbo_SUBIR"
        Me.cbo_SUBIR.Size = New System.Drawing.Size(178, 21)
        Me.cbo_SUBIR.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(252, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 13)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "SUBIR:"
        '
        'cbo_ENTRAR
        '
        Me.cbo_ENTRAR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbo_ENTRAR.FormattingEnabled = True
        Me.cbo_ENTRAR.Location = New System.Drawing.Point(12, 46)
        Me.cbo_ENTRAR.Name = "cbo_ENTRAR"
        Me.cbo_ENTRAR.Size = New System.Drawing.Size(178, 21)
        Me.cbo_ENTRAR.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(9, 30)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 13)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "ENTRAR:"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.btn_SE)
        Me.Panel1.Controls.Add(Me.btn_S)
        Me.Panel1.Controls.Add(Me.btn_SW)
        Me.Panel1.Controls.Add(Me.btn_E)
        Me.Panel1.Controls.Add(Me.btn_W)
        Me.Panel1.Controls.Add(Me.btn_NE)
        Me.Panel1.Controls.Add(Me.btn_N)
        Me.Panel1.Controls.Add(Me.btn_NW)
        Me.Panel1.Controls.Add(Me.txt_LOCALIDAD_ACTUAL)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.cbo_SE)
        Me.Panel1.Controls.Add(Me.cbo_S)
        Me.Panel1.Controls.Add(Me.cbo_SW)
        Me.Panel1.Controls.Add(Me.cbo_E)
        Me.Panel1.Controls.Add(Me.cbo_W)
        Me.Panel1.Controls.Add(Me.cbo_NE)
        Me.Panel1.Controls.Add(Me.cbo_N)
        Me.Panel1.Controls.Add(Me.cbo_NW)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(241, 315)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(731, 189)
        Me.Panel1.TabIndex = 9
        '
        'btn_SE
        '
        Me.btn_SE.Location = New System.Drawing.Point(679, 140)
        Me.btn_SE.Name = "btn_SE"
        Me.btn_SE.Size = New System.Drawing.Size(34, 21)
        Me.btn_SE.TabIndex = 31
        Me.btn_SE.Text = "SE"
        Me.btn_SE.UseVisualStyleBackColor = True
        '
        'btn_S
        '
        Me.btn_S.Location = New System.Drawing.Point(439, 141)
        Me.btn_S.Name = "btn_S"
        Me.btn_S.Size = New System.Drawing.Size(34, 21)
        Me.btn_S.TabIndex = 30
        Me.btn_S.Text = "S"
        Me.btn_S.UseVisualStyleBackColor = True
        '
        'btn_SW
        '
        Me.btn_SW.Location = New System.Drawing.Point(196, 141)
        Me.btn_SW.Name = "btn_SW"
        Me.btn_SW.Size = New System.Drawing.Size(34, 21)
        Me.btn_SW.TabIndex = 29
        Me.btn_SW.Text = "SO"
        Me.btn_SW.UseVisualStyleBackColor = True
        '
        'btn_E
        '
        Me.btn_E.Location = New System.Drawing.Point(679, 88)
        Me.btn_E.Name = "btn_E"
        Me.btn_E.Size = New System.Drawing.Size(34, 21)
        Me.btn_E.TabIndex = 28
        Me.btn_E.Text = "E"
        Me.btn_E.UseVisualStyleBackColor = True
        '
        'btn_W
        '
        Me.btn_W.Location = New System.Drawing.Point(196, 86)
        Me.btn_W.Name = "btn_W"
        Me.btn_W.Size = New System.Drawing.Size(34, 21)
        Me.btn_W.TabIndex = 27
        Me.btn_W.Text = "O"
        Me.btn_W.UseVisualStyleBackColor = True
        '
        'btn_NE
        '
        Me.btn_NE.Location = New System.Drawing.Point(679, 34)
        Me.btn_NE.Name = "btn_NE"
        Me.btn_NE.Size = New System.Drawing.Size(34, 21)
        Me.btn_NE.TabIndex = 26
        Me.btn_NE.Text = "NE"
        Me.btn_NE.UseVisualStyleBackColor = True
        '
        'btn_N
        '
        Me.btn_N.Location = New System.Drawing.Point(439, 35)
        Me.btn_N.Name = "btn_N"
        Me.btn_N.Size = New System.Drawing.Size(34, 21)
        Me.btn_N.TabIndex = 25
        Me.btn_N.Text = "N"
        Me.btn_N.UseVisualStyleBackColor = True
        '
        'btn_NW
        '
        Me.btn_NW.Location = New System.Drawing.Point(196, 35)
        Me.btn_NW.Name = "btn_NW"
        Me.btn_NW.Size = New System.Drawing.Size(34, 21)
        Me.btn_NW.TabIndex = 24
        Me.btn_NW.Text = "NO"
        Me.btn_NW.UseVisualStyleBackColor = True
        '
        'txt_LOCALIDAD_ACTUAL
        '
        Me.txt_LOCALIDAD_ACTUAL.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.txt_LOCALIDAD_ACTUAL.Enabled = False
        Me.txt_LOCALIDAD_ACTUAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_LOCALIDAD_ACTUAL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_LOCALIDAD_ACTUAL.Location = New System.Drawing.Point(257, 88)
        Me.txt_LOCALIDAD_ACTUAL.Name = "txt_LOCALIDAD_ACTUAL"
        Me.txt_LOCALIDAD_ACTUAL.Size = New System.Drawing.Size(176, 20)
        Me.txt_LOCALIDAD_ACTUAL.TabIndex = 23
        Me.txt_LOCALIDAD_ACTUAL.Text = "LOCALIDAD ACTUAL"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label11.Location = New System.Drawing.Point(254, 71)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(132, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "LOCALIDAD ACTUAL:"
        '
        'cbo_SE
        '
        Me.cbo_SE.FormattingEnabled = True
        Me.cbo_SE.Location = New System.Drawing.Point(495, 142)
        Me.cbo_SE.Name = "cbo_SE"
        Me.cbo_SE.Size = New System.Drawing.Size(178, 21)
        Me.cbo_SE.TabIndex = 7
        '
        'cbo_S
        '
        Me.cbo_S.FormattingEnabled = True
        Me.cbo_S.Location = New System.Drawing.Point(255, 142)
        Me.cbo_S.Name = "cbo_S"
        Me.cbo_S.Size = New System.Drawing.Size(178, 21)
        Me.cbo_S.TabIndex = 6
        '
        'cbo_SW
        '
        Me.cbo_SW.FormattingEnabled = True
        Me.cbo_SW.Location = New System.Drawing.Point(12, 142)
        Me.cbo_SW.Name = "cbo_SW"
        Me.cbo_SW.Size = New System.Drawing.Size(178, 21)
        Me.cbo_SW.TabIndex = 5
        '
        'cbo_E
        '
        Me.cbo_E.FormattingEnabled = True
        Me.cbo_E.Location = New System.Drawing.Point(495, 87)
        Me.cbo_E.Name = "cbo_E"
        Me.cbo_E.Size = New System.Drawing.Size(178, 21)
        Me.cbo_E.TabIndex = 4
        '
        'cbo_W
        '
        Me.cbo_W.FormattingEnabled = True
        Me.cbo_W.Location = New System.Drawing.Point(12, 87)
        Me.cbo_W.Name = "cbo_W"
        Me.cbo_W.Size = New System.Drawing.Size(178, 21)
        Me.cbo_W.TabIndex = 3
        '
        'cbo_NE
        '
        Me.cbo_NE.FormattingEnabled = True
        Me.cbo_NE.Location = New System.Drawing.Point(495, 35)
        Me.cbo_NE.Name = "cbo_NE"
        Me.cbo_NE.Size = New System.Drawing.Size(178, 21)
        Me.cbo_NE.TabIndex = 2
        '
        'cbo_N
        '
        Me.cbo_N.FormattingEnabled = True
        Me.cbo_N.Location = New System.Drawing.Point(255, 35)
        Me.cbo_N.Name = "cbo_N"
        Me.cbo_N.Size = New System.Drawing.Size(178, 21)
        Me.cbo_N.TabIndex = 1
        '
        'cbo_NW
        '
        Me.cbo_NW.FormattingEnabled = True
        Me.cbo_NW.Location = New System.Drawing.Point(12, 35)
        Me.cbo_NW.Name = "cbo_NW"
        Me.cbo_NW.Size = New System.Drawing.Size(178, 21)
        Me.cbo_NW.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(493, 126)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 13)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "SURESTE:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(252, 126)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "SUR:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 126)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "SUROESTE:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(492, 71)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "ESTE:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(9, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "OESTE:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(492, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "NORESTE:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(252, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "NORTE:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "NOROESTE:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(238, 299)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "BRÚJULA:"
        '
        'txt_LOCALIDAD_DESCRIPCION_UNA_VEZ_VISITADA
        '
        Me.txt_LOCALIDAD_DESCRIPCION_UNA_VEZ_VISITADA.Location = New System.Drawing.Point(241, 263)
        Me.txt_LOCALIDAD_DESCRIPCION_UNA_VEZ_VISITADA.Multiline = True
        Me.txt_LOCALIDAD_DESCRIPCION_UNA_VEZ_VISITADA.Name = "txt_LOCALIDAD_DESCRIPCION_UNA_VEZ_VISITADA"
        Me.txt_LOCALIDAD_DESCRIPCION_UNA_VEZ_VISITADA.Size = New System.Drawing.Size(379, 33)
        Me.txt_LOCALIDAD_DESCRIPCION_UNA_VEZ_VISITADA.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(238, 247)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(175, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Descripción una vez visitada:"
        '
        'txt_LOCALIDAD_DESCRIPCION_INICIAL
        '
        Me.txt_LOCALIDAD_DESCRIPCION_INICIAL.Location = New System.Drawing.Point(241, 189)
        Me.txt_LOCALIDAD_DESCRIPCION_INICIAL.Multiline = True
        Me.txt_LOCALIDAD_DESCRIPCION_INICIAL.Name = "txt_LOCALIDAD_DESCRIPCION_INICIAL"
        Me.txt_LOCALIDAD_DESCRIPCION_INICIAL.Size = New System.Drawing.Size(382, 55)
        Me.txt_LOCALIDAD_DESCRIPCION_INICIAL.TabIndex = 3
        '
        'lbl_DESCRIPCION_INICIAL
        '
        Me.lbl_DESCRIPCION_INICIAL.AutoSize = True
        Me.lbl_DESCRIPCION_INICIAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_DESCRIPCION_INICIAL.Location = New System.Drawing.Point(238, 173)
        Me.lbl_DESCRIPCION_INICIAL.Name = "lbl_DESCRIPCION_INICIAL"
        Me.lbl_DESCRIPCION_INICIAL.Size = New System.Drawing.Size(115, 13)
        Me.lbl_DESCRIPCION_INICIAL.TabIndex = 4
        Me.lbl_DESCRIPCION_INICIAL.Text = "Descripción inicial:"
        '
        'txt_LOCALIDAD_NOMBRE
        '
        Me.txt_LOCALIDAD_NOMBRE.Location = New System.Drawing.Point(241, 51)
        Me.txt_LOCALIDAD_NOMBRE.Name = "txt_LOCALIDAD_NOMBRE"
        Me.txt_LOCALIDAD_NOMBRE.Size = New System.Drawing.Size(283, 20)
        Me.txt_LOCALIDAD_NOMBRE.TabIndex = 1
        '
        'lbl_NOMBRE_DE_LA_LOCALIDAD
        '
        Me.lbl_NOMBRE_DE_LA_LOCALIDAD.AutoSize = True
        Me.lbl_NOMBRE_DE_LA_LOCALIDAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_NOMBRE_DE_LA_LOCALIDAD.Location = New System.Drawing.Point(238, 35)
        Me.lbl_NOMBRE_DE_LA_LOCALIDAD.Name = "lbl_NOMBRE_DE_LA_LOCALIDAD"
        Me.lbl_NOMBRE_DE_LA_LOCALIDAD.Size = New System.Drawing.Size(141, 13)
        Me.lbl_NOMBRE_DE_LA_LOCALIDAD.TabIndex = 2
        Me.lbl_NOMBRE_DE_LA_LOCALIDAD.Text = "Nombre de la localidad:"
        '
        'lbl_LOCALIDADES
        '
        Me.lbl_LOCALIDADES.AutoSize = True
        Me.lbl_LOCALIDADES.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LOCALIDADES.Location = New System.Drawing.Point(3, 35)
        Me.lbl_LOCALIDADES.Name = "lbl_LOCALIDADES"
        Me.lbl_LOCALIDADES.Size = New System.Drawing.Size(79, 13)
        Me.lbl_LOCALIDADES.TabIndex = 1
        Me.lbl_LOCALIDADES.Text = "Localidades:"
        '
        'TabOBJETOS
        '
        Me.TabOBJETOS.Controls.Add(Me.TabControl2)
        Me.TabOBJETOS.Location = New System.Drawing.Point(4, 25)
        Me.TabOBJETOS.Name = "TabOBJETOS"
        Me.TabOBJETOS.Size = New System.Drawing.Size(1047, 694)
        Me.TabOBJETOS.TabIndex = 2
        Me.TabOBJETOS.Text = "Objetos"
        Me.TabOBJETOS.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage_Objetos)
        Me.TabControl2.Controls.Add(Me.Objetos_Acciones_Instead_I)
        Me.TabControl2.Controls.Add(Me.Objetos_Acciones_Instead_II)
        Me.TabControl2.Location = New System.Drawing.Point(0, 3)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(972, 695)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage_Objetos
        '
        Me.TabPage_Objetos.ContextMenuStrip = Me.ContextMenuStripCrearNuevoObjeto
        Me.TabPage_Objetos.Controls.Add(Me.cbo_LOCALIZACION_OBJETO)
        Me.TabPage_Objetos.Controls.Add(Me.lbl_LOCALIZACION_OBJETO)
        Me.TabPage_Objetos.Controls.Add(Me.lbl_ID_OBJETO)
        Me.TabPage_Objetos.Controls.Add(Me.txt_ID_OBJETO)
        Me.TabPage_Objetos.Controls.Add(Me.ToolStripObjetos)
        Me.TabPage_Objetos.Controls.Add(Me.cbo_ARTICULO)
        Me.TabPage_Objetos.Controls.Add(Me.lbl_Articulo_Objeto)
        Me.TabPage_Objetos.Controls.Add(Me.lbl_RUTA_DEL_GRAFICO_OBJETOS)
        Me.TabPage_Objetos.Controls.Add(Me.chk_Objeto_Femenino)
        Me.TabPage_Objetos.Controls.Add(Me.btn_ELIMINAR_GRAFICO_OBJETO)
        Me.TabPage_Objetos.Controls.Add(Me.PictureBox_GRAFICO_OBJETOS)
        Me.TabPage_Objetos.Controls.Add(Me.Label69)
        Me.TabPage_Objetos.Controls.Add(Me.lstbox_OBJETOS)
        Me.TabPage_Objetos.Controls.Add(Me.txt_Objeto_Descripción_Inicial)
        Me.TabPage_Objetos.Controls.Add(Me.lbl_Objeto_Descripción_Inicial)
        Me.TabPage_Objetos.Controls.Add(Me.btn_Ver_Texto)
        Me.TabPage_Objetos.Controls.Add(Me.txt_Objeto_Apariencia_Una_Vez_Examinado)
        Me.TabPage_Objetos.Controls.Add(Me.lbl_Objeto_Apariencia_Una_Vez_Examinado)
        Me.TabPage_Objetos.Controls.Add(Me.lbl_Objeto_Apariencia_Inicial)
        Me.TabPage_Objetos.Controls.Add(Me.txt_Objeto_Apariencia_Inicial)
        Me.TabPage_Objetos.Controls.Add(Me.lbl_Nombre_Impreso_Objeto)
        Me.TabPage_Objetos.Controls.Add(Me.txt_Nombre_Impreso_Objeto)
        Me.TabPage_Objetos.Controls.Add(Me.GroupBox13)
        Me.TabPage_Objetos.Controls.Add(Me.GroupBox12)
        Me.TabPage_Objetos.Controls.Add(Me.gROUPBOX)
        Me.TabPage_Objetos.Controls.Add(Me.lbl_Nombre_Objeto)
        Me.TabPage_Objetos.Controls.Add(Me.txt_Nombre_Objeto)
        Me.TabPage_Objetos.Controls.Add(Me.GroupBox9)
        Me.TabPage_Objetos.Controls.Add(Me.GroupBox20)
        Me.TabPage_Objetos.Controls.Add(Me.GroupBox6)
        Me.TabPage_Objetos.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Objetos.Name = "TabPage_Objetos"
        Me.TabPage_Objetos.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Objetos.Size = New System.Drawing.Size(964, 669)
        Me.TabPage_Objetos.TabIndex = 0
        Me.TabPage_Objetos.Text = "Propiedades:"
        Me.TabPage_Objetos.UseVisualStyleBackColor = True
        '
        'ContextMenuStripCrearNuevoObjeto
        '
        Me.ContextMenuStripCrearNuevoObjeto.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CrearNuevoObjetoToolStripMenuItem, Me.DarFormatoToolStripMenuItem, Me.ToolStripMenuItem15, Me.OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem, Me.OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem, Me.OrdenarporCreaciónToolStripMenuItem1, Me.ToolStripMenuItem16, Me.BuscarObjetoToolStripMenuItem, Me.ToolStripMenuItem17, Me.ListarTodosLosObjetosToolStripMenuItem})
        Me.ContextMenuStripCrearNuevoObjeto.Name = "ContextMenuStripCrearNuevoObjeto"
        Me.ContextMenuStripCrearNuevoObjeto.Size = New System.Drawing.Size(330, 288)
        '
        'CrearNuevoObjetoToolStripMenuItem
        '
        Me.CrearNuevoObjetoToolStripMenuItem.Image = CType(resources.GetObject("CrearNuevoObjetoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CrearNuevoObjetoToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CrearNuevoObjetoToolStripMenuItem.Name = "CrearNuevoObjetoToolStripMenuItem"
        Me.CrearNuevoObjetoToolStripMenuItem.Size = New System.Drawing.Size(329, 38)
        Me.CrearNuevoObjetoToolStripMenuItem.Text = "&Crear Nuevo Objeto"
        '
        'DarFormatoToolStripMenuItem
        '
        Me.DarFormatoToolStripMenuItem.Image = CType(resources.GetObject("DarFormatoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DarFormatoToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DarFormatoToolStripMenuItem.Name = "DarFormatoToolStripMenuItem"
        Me.DarFormatoToolStripMenuItem.Size = New System.Drawing.Size(329, 38)
        Me.DarFormatoToolStripMenuItem.Text = "Dar &Formato"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(326, 6)
        '
        'OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem
        '
        Me.OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem.Image = CType(resources.GetObject("OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem.Name = "OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem"
        Me.OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem.Size = New System.Drawing.Size(329, 38)
        Me.OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem.Text = "Ordenar Objetos Alfabéticamente &Ascendente"
        '
        'OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem
        '
        Me.OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem.Image = CType(resources.GetObject("OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem.Name = "OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem"
        Me.OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem.Size = New System.Drawing.Size(329, 38)
        Me.OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem.Text = "Ordenar Objetos Alfabéticamente &Descendente"
        '
        'OrdenarporCreaciónToolStripMenuItem1
        '
        Me.OrdenarporCreaciónToolStripMenuItem1.Image = CType(resources.GetObject("OrdenarporCreaciónToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.OrdenarporCreaciónToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OrdenarporCreaciónToolStripMenuItem1.Name = "OrdenarporCreaciónToolStripMenuItem1"
        Me.OrdenarporCreaciónToolStripMenuItem1.Size = New System.Drawing.Size(329, 38)
        Me.OrdenarporCreaciónToolStripMenuItem1.Text = "Ordenar &por Creación"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(326, 6)
        '
        'BuscarObjetoToolStripMenuItem
        '
        Me.BuscarObjetoToolStripMenuItem.Image = CType(resources.GetObject("BuscarObjetoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BuscarObjetoToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BuscarObjetoToolStripMenuItem.Name = "BuscarObjetoToolStripMenuItem"
        Me.BuscarObjetoToolStripMenuItem.Size = New System.Drawing.Size(329, 38)
        Me.BuscarObjetoToolStripMenuItem.Text = "&Buscar Objeto..."
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(326, 6)
        '
        'ListarTodosLosObjetosToolStripMenuItem
        '
        Me.ListarTodosLosObjetosToolStripMenuItem.Image = CType(resources.GetObject("ListarTodosLosObjetosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ListarTodosLosObjetosToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ListarTodosLosObjetosToolStripMenuItem.Name = "ListarTodosLosObjetosToolStripMenuItem"
        Me.ListarTodosLosObjetosToolStripMenuItem.Size = New System.Drawing.Size(329, 38)
        Me.ListarTodosLosObjetosToolStripMenuItem.Text = "&Listar todos los objetos"
        '
        'cbo_LOCALIZACION_OBJETO
        '
        Me.cbo_LOCALIZACION_OBJETO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_LOCALIZACION_OBJETO.FormattingEnabled = True
        Me.cbo_LOCALIZACION_OBJETO.Location = New System.Drawing.Point(497, 46)
        Me.cbo_LOCALIZACION_OBJETO.MaxDropDownItems = 25
        Me.cbo_LOCALIZACION_OBJETO.Name = "cbo_LOCALIZACION_OBJETO"
        Me.cbo_LOCALIZACION_OBJETO.Size = New System.Drawing.Size(155, 21)
        Me.cbo_LOCALIZACION_OBJETO.TabIndex = 67
        Me.cbo_LOCALIZACION_OBJETO.Text = "aquí"
        '
        'lbl_LOCALIZACION_OBJETO
        '
        Me.lbl_LOCALIZACION_OBJETO.AutoSize = True
        Me.lbl_LOCALIZACION_OBJETO.Location = New System.Drawing.Point(494, 30)
        Me.lbl_LOCALIZACION_OBJETO.Name = "lbl_LOCALIZACION_OBJETO"
        Me.lbl_LOCALIZACION_OBJETO.Size = New System.Drawing.Size(69, 13)
        Me.lbl_LOCALIZACION_OBJETO.TabIndex = 68
        Me.lbl_LOCALIZACION_OBJETO.Text = "Localización:"
        '
        'lbl_ID_OBJETO
        '
        Me.lbl_ID_OBJETO.AutoSize = True
        Me.lbl_ID_OBJETO.Location = New System.Drawing.Point(185, 26)
        Me.lbl_ID_OBJETO.Name = "lbl_ID_OBJETO"
        Me.lbl_ID_OBJETO.Size = New System.Drawing.Size(19, 13)
        Me.lbl_ID_OBJETO.TabIndex = 66
        Me.lbl_ID_OBJETO.Text = "Id:"
        Me.lbl_ID_OBJETO.Visible = False
        '
        'txt_ID_OBJETO
        '
        Me.txt_ID_OBJETO.Location = New System.Drawing.Point(213, 23)
        Me.txt_ID_OBJETO.Name = "txt_ID_OBJETO"
        Me.txt_ID_OBJETO.Size = New System.Drawing.Size(40, 20)
        Me.txt_ID_OBJETO.TabIndex = 65
        Me.txt_ID_OBJETO.Visible = False
        '
        'ToolStripObjetos
        '
        Me.ToolStripObjetos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator8, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripButton15, Me.ToolStripSeparator9, Me.ToolStripButton10, Me.ToolStripSeparator10, Me.ToolStripButton18})
        Me.ToolStripObjetos.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStripObjetos.Location = New System.Drawing.Point(3, 3)
        Me.ToolStripObjetos.Name = "ToolStripObjetos"
        Me.ToolStripObjetos.Size = New System.Drawing.Size(958, 23)
        Me.ToolStripObjetos.TabIndex = 64
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton1.Text = "Crear Nuevo Objeto"
        Me.ToolStripButton1.ToolTipText = "Crear Nuevo Objeto"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton2.Text = "Dar Formato"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton8.Text = "Ordenar Objetos Alfabéticamente Ascendente"
        Me.ToolStripButton8.ToolTipText = "Ordenar Objetos Alfabéticamente Ascendente"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton9.Text = "Ordenar Objetos Alfabéticamente Descendente"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton15.Image = CType(resources.GetObject("ToolStripButton15.Image"), System.Drawing.Image)
        Me.ToolStripButton15.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton15.Text = "Ordenar por Creación."
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton10.Text = "Buscar Objeto"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton18.Image = CType(resources.GetObject("ToolStripButton18.Image"), System.Drawing.Image)
        Me.ToolStripButton18.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton18.Text = "Listar todos los objetos"
        '
        'cbo_ARTICULO
        '
        Me.cbo_ARTICULO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_ARTICULO.FormattingEnabled = True
        Me.cbo_ARTICULO.Items.AddRange(New Object() {"", "el", "la", "un", "una", "unos", "unas", "algunos", "algunas"})
        Me.cbo_ARTICULO.Location = New System.Drawing.Point(6, 44)
        Me.cbo_ARTICULO.Name = "cbo_ARTICULO"
        Me.cbo_ARTICULO.Size = New System.Drawing.Size(75, 21)
        Me.cbo_ARTICULO.TabIndex = 0
        '
        'lbl_Articulo_Objeto
        '
        Me.lbl_Articulo_Objeto.AutoSize = True
        Me.lbl_Articulo_Objeto.Location = New System.Drawing.Point(6, 30)
        Me.lbl_Articulo_Objeto.Name = "lbl_Articulo_Objeto"
        Me.lbl_Articulo_Objeto.Size = New System.Drawing.Size(47, 13)
        Me.lbl_Articulo_Objeto.TabIndex = 63
        Me.lbl_Articulo_Objeto.Text = "Artículo:"
        '
        'lbl_RUTA_DEL_GRAFICO_OBJETOS
        '
        Me.lbl_RUTA_DEL_GRAFICO_OBJETOS.AutoSize = True
        Me.lbl_RUTA_DEL_GRAFICO_OBJETOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_RUTA_DEL_GRAFICO_OBJETOS.Location = New System.Drawing.Point(673, 175)
        Me.lbl_RUTA_DEL_GRAFICO_OBJETOS.Name = "lbl_RUTA_DEL_GRAFICO_OBJETOS"
        Me.lbl_RUTA_DEL_GRAFICO_OBJETOS.Size = New System.Drawing.Size(0, 16)
        Me.lbl_RUTA_DEL_GRAFICO_OBJETOS.TabIndex = 62
        '
        'chk_Objeto_Femenino
        '
        Me.chk_Objeto_Femenino.AutoSize = True
        Me.chk_Objeto_Femenino.Location = New System.Drawing.Point(258, 48)
        Me.chk_Objeto_Femenino.Name = "chk_Objeto_Femenino"
        Me.chk_Objeto_Femenino.Size = New System.Drawing.Size(72, 17)
        Me.chk_Objeto_Femenino.TabIndex = 0
        Me.chk_Objeto_Femenino.Text = "Femenino"
        Me.chk_Objeto_Femenino.UseVisualStyleBackColor = True
        '
        'btn_ELIMINAR_GRAFICO_OBJETO
        '
        Me.btn_ELIMINAR_GRAFICO_OBJETO.Location = New System.Drawing.Point(676, 199)
        Me.btn_ELIMINAR_GRAFICO_OBJETO.Name = "btn_ELIMINAR_GRAFICO_OBJETO"
        Me.btn_ELIMINAR_GRAFICO_OBJETO.Size = New System.Drawing.Size(274, 27)
        Me.btn_ELIMINAR_GRAFICO_OBJETO.TabIndex = 61
        Me.btn_ELIMINAR_GRAFICO_OBJETO.Text = "Eliminar el gráfico"
        Me.btn_ELIMINAR_GRAFICO_OBJETO.UseVisualStyleBackColor = True
        '
        'PictureBox_GRAFICO_OBJETOS
        '
        Me.PictureBox_GRAFICO_OBJETOS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_GRAFICO_OBJETOS.Location = New System.Drawing.Point(676, 44)
        Me.PictureBox_GRAFICO_OBJETOS.Name = "PictureBox_GRAFICO_OBJETOS"
        Me.PictureBox_GRAFICO_OBJETOS.Size = New System.Drawing.Size(274, 128)
        Me.PictureBox_GRAFICO_OBJETOS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_GRAFICO_OBJETOS.TabIndex = 60
        Me.PictureBox_GRAFICO_OBJETOS.TabStop = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(673, 28)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(277, 13)
        Me.Label69.TabIndex = 59
        Me.Label69.Text = "Para asociar un gráfico haz clic en el recuadro:"
        '
        'lstbox_OBJETOS
        '
        Me.lstbox_OBJETOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstbox_OBJETOS.FormattingEnabled = True
        Me.lstbox_OBJETOS.Location = New System.Drawing.Point(10, 81)
        Me.lstbox_OBJETOS.Name = "lstbox_OBJETOS"
        Me.lstbox_OBJETOS.Size = New System.Drawing.Size(176, 576)
        Me.lstbox_OBJETOS.TabIndex = 1
        Me.lstbox_OBJETOS.TabStop = False
        '
        'txt_Objeto_Descripción_Inicial
        '
        Me.txt_Objeto_Descripción_Inicial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Objeto_Descripción_Inicial.Location = New System.Drawing.Point(195, 133)
        Me.txt_Objeto_Descripción_Inicial.Multiline = True
        Me.txt_Objeto_Descripción_Inicial.Name = "txt_Objeto_Descripción_Inicial"
        Me.txt_Objeto_Descripción_Inicial.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_Objeto_Descripción_Inicial.Size = New System.Drawing.Size(457, 85)
        Me.txt_Objeto_Descripción_Inicial.TabIndex = 4
        '
        'lbl_Objeto_Descripción_Inicial
        '
        Me.lbl_Objeto_Descripción_Inicial.AutoSize = True
        Me.lbl_Objeto_Descripción_Inicial.Location = New System.Drawing.Point(192, 119)
        Me.lbl_Objeto_Descripción_Inicial.Name = "lbl_Objeto_Descripción_Inicial"
        Me.lbl_Objeto_Descripción_Inicial.Size = New System.Drawing.Size(96, 13)
        Me.lbl_Objeto_Descripción_Inicial.TabIndex = 16
        Me.lbl_Objeto_Descripción_Inicial.Text = "Descripción Inicial:"
        '
        'btn_Ver_Texto
        '
        Me.btn_Ver_Texto.AutoSize = True
        Me.btn_Ver_Texto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Ver_Texto.Image = CType(resources.GetObject("btn_Ver_Texto.Image"), System.Drawing.Image)
        Me.btn_Ver_Texto.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btn_Ver_Texto.Location = New System.Drawing.Point(772, 601)
        Me.btn_Ver_Texto.Name = "btn_Ver_Texto"
        Me.btn_Ver_Texto.Size = New System.Drawing.Size(177, 38)
        Me.btn_Ver_Texto.TabIndex = 6
        Me.btn_Ver_Texto.Text = "Generar Código Inform"
        Me.btn_Ver_Texto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_Ver_Texto.UseVisualStyleBackColor = True
        '
        'txt_Objeto_Apariencia_Una_Vez_Examinado
        '
        Me.txt_Objeto_Apariencia_Una_Vez_Examinado.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Objeto_Apariencia_Una_Vez_Examinado.Location = New System.Drawing.Point(195, 237)
        Me.txt_Objeto_Apariencia_Una_Vez_Examinado.Multiline = True
        Me.txt_Objeto_Apariencia_Una_Vez_Examinado.Name = "txt_Objeto_Apariencia_Una_Vez_Examinado"
        Me.txt_Objeto_Apariencia_Una_Vez_Examinado.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_Objeto_Apariencia_Una_Vez_Examinado.Size = New System.Drawing.Size(754, 70)
        Me.txt_Objeto_Apariencia_Una_Vez_Examinado.TabIndex = 5
        '
        'lbl_Objeto_Apariencia_Una_Vez_Examinado
        '
        Me.lbl_Objeto_Apariencia_Una_Vez_Examinado.AutoSize = True
        Me.lbl_Objeto_Apariencia_Una_Vez_Examinado.Location = New System.Drawing.Point(192, 221)
        Me.lbl_Objeto_Apariencia_Una_Vez_Examinado.Name = "lbl_Objeto_Apariencia_Una_Vez_Examinado"
        Me.lbl_Objeto_Apariencia_Una_Vez_Examinado.Size = New System.Drawing.Size(204, 13)
        Me.lbl_Objeto_Apariencia_Una_Vez_Examinado.TabIndex = 13
        Me.lbl_Objeto_Apariencia_Una_Vez_Examinado.Text = "Descripción una vez examinado el objeto:"
        '
        'lbl_Objeto_Apariencia_Inicial
        '
        Me.lbl_Objeto_Apariencia_Inicial.AutoSize = True
        Me.lbl_Objeto_Apariencia_Inicial.Location = New System.Drawing.Point(192, 79)
        Me.lbl_Objeto_Apariencia_Inicial.Name = "lbl_Objeto_Apariencia_Inicial"
        Me.lbl_Objeto_Apariencia_Inicial.Size = New System.Drawing.Size(90, 13)
        Me.lbl_Objeto_Apariencia_Inicial.TabIndex = 12
        Me.lbl_Objeto_Apariencia_Inicial.Text = "Apariencia Inicial:"
        '
        'txt_Objeto_Apariencia_Inicial
        '
        Me.txt_Objeto_Apariencia_Inicial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Objeto_Apariencia_Inicial.Location = New System.Drawing.Point(195, 94)
        Me.txt_Objeto_Apariencia_Inicial.Name = "txt_Objeto_Apariencia_Inicial"
        Me.txt_Objeto_Apariencia_Inicial.Size = New System.Drawing.Size(457, 20)
        Me.txt_Objeto_Apariencia_Inicial.TabIndex = 3
        '
        'lbl_Nombre_Impreso_Objeto
        '
        Me.lbl_Nombre_Impreso_Objeto.AutoSize = True
        Me.lbl_Nombre_Impreso_Objeto.Location = New System.Drawing.Point(327, 30)
        Me.lbl_Nombre_Impreso_Objeto.Name = "lbl_Nombre_Impreso_Objeto"
        Me.lbl_Nombre_Impreso_Objeto.Size = New System.Drawing.Size(87, 13)
        Me.lbl_Nombre_Impreso_Objeto.TabIndex = 10
        Me.lbl_Nombre_Impreso_Objeto.Text = "Nombre Impreso:"
        '
        'txt_Nombre_Impreso_Objeto
        '
        Me.txt_Nombre_Impreso_Objeto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Nombre_Impreso_Objeto.Location = New System.Drawing.Point(330, 46)
        Me.txt_Nombre_Impreso_Objeto.Name = "txt_Nombre_Impreso_Objeto"
        Me.txt_Nombre_Impreso_Objeto.Size = New System.Drawing.Size(161, 20)
        Me.txt_Nombre_Impreso_Objeto.TabIndex = 2
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.pic_EN_TODAS_PARTES)
        Me.GroupBox13.Controls.Add(Me.pic_UBICUO)
        Me.GroupBox13.Controls.Add(Me.chk_Objeto_En_Todas_Partes)
        Me.GroupBox13.Controls.Add(Me.chk_Objeto_Ubicuo)
        Me.GroupBox13.Location = New System.Drawing.Point(772, 487)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(178, 111)
        Me.GroupBox13.TabIndex = 8
        Me.GroupBox13.TabStop = False
        '
        'pic_EN_TODAS_PARTES
        '
        Me.pic_EN_TODAS_PARTES.Image = CType(resources.GetObject("pic_EN_TODAS_PARTES.Image"), System.Drawing.Image)
        Me.pic_EN_TODAS_PARTES.Location = New System.Drawing.Point(122, 58)
        Me.pic_EN_TODAS_PARTES.Name = "pic_EN_TODAS_PARTES"
        Me.pic_EN_TODAS_PARTES.Size = New System.Drawing.Size(37, 33)
        Me.pic_EN_TODAS_PARTES.TabIndex = 19
        Me.pic_EN_TODAS_PARTES.TabStop = False
        Me.pic_EN_TODAS_PARTES.Visible = False
        '
        'pic_UBICUO
        '
        Me.pic_UBICUO.Image = CType(resources.GetObject("pic_UBICUO.Image"), System.Drawing.Image)
        Me.pic_UBICUO.Location = New System.Drawing.Point(122, 19)
        Me.pic_UBICUO.Name = "pic_UBICUO"
        Me.pic_UBICUO.Size = New System.Drawing.Size(37, 33)
        Me.pic_UBICUO.TabIndex = 18
        Me.pic_UBICUO.TabStop = False
        Me.pic_UBICUO.Visible = False
        '
        'chk_Objeto_En_Todas_Partes
        '
        Me.chk_Objeto_En_Todas_Partes.AutoSize = True
        Me.chk_Objeto_En_Todas_Partes.Location = New System.Drawing.Point(18, 66)
        Me.chk_Objeto_En_Todas_Partes.Name = "chk_Objeto_En_Todas_Partes"
        Me.chk_Objeto_En_Todas_Partes.Size = New System.Drawing.Size(100, 17)
        Me.chk_Objeto_En_Todas_Partes.TabIndex = 1
        Me.chk_Objeto_En_Todas_Partes.Text = "En todas partes"
        Me.chk_Objeto_En_Todas_Partes.UseVisualStyleBackColor = True
    End Sub

End Class
