Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.datagrid_RESPUESTAS_ALEATORIAS_PSIs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrid_RESPUESTAS_ALEATORIAS_PSIs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.datagrid_RESPUESTAS_ALEATORIAS_PSIs.Location = New System.Drawing.Point(255, 588)
        Me.datagrid_RESPUESTAS_ALEATORIAS_PSIs.Name = "datagrid_RESPUESTAS_ALEATORIAS_PSIs"
        Me.datagrid_RESPUESTAS_ALEATORIAS_PSIs.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.datagrid_RESPUESTAS_ALEATORIAS_PSIs.RowHeadersVisible = False
        Me.datagrid_RESPUESTAS_ALEATORIAS_PSIs.Size = New System.Drawing.Size(70, 53)
        Me.datagrid_RESPUESTAS_ALEATORIAS_PSIs.TabIndex = 49
        Me.datagrid_RESPUESTAS_ALEATORIAS_PSIs.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.HeaderText = "Respuesta"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'lbl_RESPUESTAS_ALEATORIAS
        '
        Me.lbl_RESPUESTAS_ALEATORIAS.AutoSize = True
        Me.lbl_RESPUESTAS_ALEATORIAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_RESPUESTAS_ALEATORIAS.Location = New System.Drawing.Point(256, 572)
        Me.lbl_RESPUESTAS_ALEATORIAS.Name = "lbl_RESPUESTAS_ALEATORIAS"
        Me.lbl_RESPUESTAS_ALEATORIAS.Size = New System.Drawing.Size(136, 13)
        Me.lbl_RESPUESTAS_ALEATORIAS.TabIndex = 39
        Me.lbl_RESPUESTAS_ALEATORIAS.Text = "Respuestas aleatorias:"
        Me.lbl_RESPUESTAS_ALEATORIAS.Visible = False
        '
        'lbl_LOCALIZACIÓN_PSI
        '
        Me.lbl_LOCALIZACIÓN_PSI.AutoSize = True
        Me.lbl_LOCALIZACIÓN_PSI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LOCALIZACIÓN_PSI.Location = New System.Drawing.Point(463, 32)
        Me.lbl_LOCALIZACIÓN_PSI.Name = "lbl_LOCALIZACIÓN_PSI"
        Me.lbl_LOCALIZACIÓN_PSI.Size = New System.Drawing.Size(82, 13)
        Me.lbl_LOCALIZACIÓN_PSI.TabIndex = 37
        Me.lbl_LOCALIZACIÓN_PSI.Text = "Localización:"
        '
        'btn_PSIS_VER_TEXTO
        '
        Me.btn_PSIS_VER_TEXTO.AutoSize = True
        Me.btn_PSIS_VER_TEXTO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_PSIS_VER_TEXTO.Image = CType(resources.GetObject("btn_PSIS_VER_TEXTO.Image"), System.Drawing.Image)
        Me.btn_PSIS_VER_TEXTO.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btn_PSIS_VER_TEXTO.Location = New System.Drawing.Point(779, 592)
        Me.btn_PSIS_VER_TEXTO.Name = "btn_PSIS_VER_TEXTO"
        Me.btn_PSIS_VER_TEXTO.Size = New System.Drawing.Size(181, 38)
        Me.btn_PSIS_VER_TEXTO.TabIndex = 36
        Me.btn_PSIS_VER_TEXTO.Text = "Generar Código Inform"
        Me.btn_PSIS_VER_TEXTO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_PSIS_VER_TEXTO.UseVisualStyleBackColor = True
        '
        'TabPagePSI_RESPUESTAS_A_TOPICOS
        '
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.Controls.Add(Me.lbl_NRO_DE_TOPICO_EN_BD)
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.Controls.Add(Me.Button11)
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.Controls.Add(Me.Button8)
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.Controls.Add(Me.btn_ELIMINAR_TOPICOS)
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.Controls.Add(Me.pbox_PSI_TOPICOS_Y_RESPUESTAS)
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.Controls.Add(Me.lsb_PSIS_RESPUESTA)
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.Controls.Add(Me.btn_AÑADIR_TOPICOS)
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.Controls.Add(Me.lsb_PSIS_TOPICO)
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.Controls.Add(Me.Label146)
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.Controls.Add(Me.txt_PSI_TOPICOS_TABULADOS)
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.Controls.Add(Me.Button6)
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.Controls.Add(Me.Label23)
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.Controls.Add(Me.datagrid_RESPUESTAS_PSIs)
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.Location = New System.Drawing.Point(4, 22)
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.Name = "TabPagePSI_RESPUESTAS_A_TOPICOS"
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.Size = New System.Drawing.Size(1039, 668)
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.TabIndex = 2
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.Text = "Resp. a Tópicos"
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.UseVisualStyleBackColor = True
        '
        'lbl_NRO_DE_TOPICO_EN_BD
        '
        Me.lbl_NRO_DE_TOPICO_EN_BD.AutoSize = True
        Me.lbl_NRO_DE_TOPICO_EN_BD.Location = New System.Drawing.Point(262, 22)
        Me.lbl_NRO_DE_TOPICO_EN_BD.Name = "lbl_NRO_DE_TOPICO_EN_BD"
        Me.lbl_NRO_DE_TOPICO_EN_BD.Size = New System.Drawing.Size(84, 13)
        Me.lbl_NRO_DE_TOPICO_EN_BD.TabIndex = 67
        Me.lbl_NRO_DE_TOPICO_EN_BD.Text = "Nro_Topico_BD"
        Me.lbl_NRO_DE_TOPICO_EN_BD.Visible = False
        '
        'Button11
        '
        Me.Button11.AutoSize = True
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button11.Location = New System.Drawing.Point(700, 10)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(181, 38)
        Me.Button11.TabIndex = 66
        Me.Button11.Text = "Generar Código Inform"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(887, 135)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(84, 27)
        Me.Button8.TabIndex = 65
        Me.Button8.Text = "Modificar"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'btn_ELIMINAR_TOPICOS
        '
        Me.btn_ELIMINAR_TOPICOS.Location = New System.Drawing.Point(887, 102)
        Me.btn_ELIMINAR_TOPICOS.Name = "btn_ELIMINAR_TOPICOS"
        Me.btn_ELIMINAR_TOPICOS.Size = New System.Drawing.Size(84, 27)
        Me.btn_ELIMINAR_TOPICOS.TabIndex = 64
        Me.btn_ELIMINAR_TOPICOS.Text = "Eliminar"
        Me.btn_ELIMINAR_TOPICOS.UseVisualStyleBackColor = True
        '
        'pbox_PSI_TOPICOS_Y_RESPUESTAS
        '
        Me.pbox_PSI_TOPICOS_Y_RESPUESTAS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbox_PSI_TOPICOS_Y_RESPUESTAS.Location = New System.Drawing.Point(887, 3)
        Me.pbox_PSI_TOPICOS_Y_RESPUESTAS.Name = "pbox_PSI_TOPICOS_Y_RESPUESTAS"
        Me.pbox_PSI_TOPICOS_Y_RESPUESTAS.Size = New System.Drawing.Size(85, 60)
        Me.pbox_PSI_TOPICOS_Y_RESPUESTAS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbox_PSI_TOPICOS_Y_RESPUESTAS.TabIndex = 63
        Me.pbox_PSI_TOPICOS_Y_RESPUESTAS.TabStop = False
        '
        'lsb_PSIS_RESPUESTA
        '
        Me.lsb_PSIS_RESPUESTA.FormattingEnabled = True
        Me.lsb_PSIS_RESPUESTA.Location = New System.Drawing.Point(204, 52)
        Me.lsb_PSIS_RESPUESTA.Name = "lsb_PSIS_RESPUESTA"
        Me.lsb_PSIS_RESPUESTA.Size = New System.Drawing.Size(677, 537)
        Me.lsb_PSIS_RESPUESTA.TabIndex = 60
        '
        'btn_AÑADIR_TOPICOS
        '
        Me.btn_AÑADIR_TOPICOS.Location = New System.Drawing.Point(887, 69)
        Me.btn_AÑADIR_TOPICOS.Name = "btn_AÑADIR_TOPICOS"
        Me.btn_AÑADIR_TOPICOS.Size = New System.Drawing.Size(84, 27)
        Me.btn_AÑADIR_TOPICOS.TabIndex = 59
        Me.btn_AÑADIR_TOPICOS.Text = "Añadir"
        Me.btn_AÑADIR_TOPICOS.UseVisualStyleBackColor = True
        '
        'lsb_PSIS_TOPICO
        '
        Me.lsb_PSIS_TOPICO.FormattingEnabled = True
        Me.lsb_PSIS_TOPICO.Location = New System.Drawing.Point(9, 52)
        Me.lsb_PSIS_TOPICO.Name = "lsb_PSIS_TOPICO"
        Me.lsb_PSIS_TOPICO.Size = New System.Drawing.Size(189, 537)
        Me.lsb_PSIS_TOPICO.TabIndex = 58
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(6, 22)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(31, 13)
        Me.Label146.TabIndex = 56
        Me.Label146.Text = "PSI:"
        '
        'txt_PSI_TOPICOS_TABULADOS
        '
        Me.txt_PSI_TOPICOS_TABULADOS.Enabled = False
        Me.txt_PSI_TOPICOS_TABULADOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txt_PSI_TOPICOS_TABULADOS.Location = New System.Drawing.Point(52, 19)
        Me.txt_PSI_TOPICOS_TABULADOS.Name = "txt_PSI_TOPICOS_TABULADOS"
        Me.txt_PSI_TOPICOS_TABULADOS.Size = New System.Drawing.Size(164, 20)
        Me.txt_PSI_TOPICOS_TABULADOS.TabIndex = 57
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(299, 627)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(162, 26)
        Me.Button6.TabIndex = 55
        Me.Button6.Text = "Cargar topics desde Excel"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(12, 600)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(210, 13)
        Me.Label23.TabIndex = 54
        Me.Label23.Text = "Respuestas para tópicos tabulados:"
        Me.Label23.Visible = False
        '
        'datagrid_RESPUESTAS_PSIs
        '
        Me.datagrid_RESPUESTAS_PSIs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.datagrid_RESPUESTAS_PSIs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrid_RESPUESTAS_PSIs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Topic, Me.Respuesta})
        Me.datagrid_RESPUESTAS_PSIs.Location = New System.Drawing.Point(15, 612)
        Me.datagrid_RESPUESTAS_PSIs.Name = "datagrid_RESPUESTAS_PSIs"
        Me.datagrid_RESPUESTAS_PSIs.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.datagrid_RESPUESTAS_PSIs.RowHeadersVisible = False
        Me.datagrid_RESPUESTAS_PSIs.Size = New System.Drawing.Size(269, 50)
        Me.datagrid_RESPUESTAS_PSIs.TabIndex = 36
        Me.datagrid_RESPUESTAS_PSIs.Visible = False
        '
        'Topic
        '
        Me.Topic.Frozen = True
        Me.Topic.HeaderText = "Topic"
        Me.Topic.MinimumWidth = 200
        Me.Topic.Name = "Topic"
        Me.Topic.Width = 200
        '
        'Respuesta
        '
        Me.Respuesta.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Respuesta.HeaderText = "Respuesta"
        Me.Respuesta.Name = "Respuesta"
        '
        'TabPagePSI_RESPUESTAS_ALEATORIAS
        '
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.Controls.Add(Me.Button12)
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.Controls.Add(Me.Button7)
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.Controls.Add(Me.Button2)
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.Controls.Add(Me.btn_ELIMINAR_RESPUESTA_ALEATORIA)
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.Controls.Add(Me.btn_AÑADIR_RESPUESTA_ALEATORIA)
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.Controls.Add(Me.btn_ELIMINAR_PRE_RESPUESTA_ALEATORIA)
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.Controls.Add(Me.btn_AÑADIR_PRE_RESPUESTA_ALEATORIA)
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.Controls.Add(Me.PictureBoxPSIS_RESPUESTAS_ALEATORIAS)
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.Controls.Add(Me.Label152)
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.Controls.Add(Me.txt_PSI_PRE_RESPUESTAS_ALEATORIAS)
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.Controls.Add(Me.lsb_RESPUESTAS_ALEATORIAS)
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.Controls.Add(Me.lsb_PRE_RESPUESTAS_ALEATORIAS)
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.Controls.Add(Me.Label150)
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.Controls.Add(Me.Label151)
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.Location = New System.Drawing.Point(4, 22)
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.Name = "TabPagePSI_RESPUESTAS_ALEATORIAS"
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.Size = New System.Drawing.Size(1039, 668)
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.TabIndex = 4
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.Text = "Resp. Aleatorias"
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.AutoSize = True
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button12.Location = New System.Drawing.Point(658, 23)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(181, 38)
        Me.Button12.TabIndex = 71
        Me.Button12.Text = "Generar Código Inform"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(858, 433)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 70
        Me.Button7.Text = "Modificar"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(858, 132)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 69
        Me.Button2.Text = "Modificar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btn_ELIMINAR_RESPUESTA_ALEATORIA
        '
        Me.btn_ELIMINAR_RESPUESTA_ALEATORIA.Location = New System.Drawing.Point(858, 404)
        Me.btn_ELIMINAR_RESPUESTA_ALEATORIA.Name = "btn_ELIMINAR_RESPUESTA_ALEATORIA"
        Me.btn_ELIMINAR_RESPUESTA_ALEATORIA.Size = New System.Drawing.Size(75, 23)
        Me.btn_ELIMINAR_RESPUESTA_ALEATORIA.TabIndex = 68
        Me.btn_ELIMINAR_RESPUESTA_ALEATORIA.Text = "Eliminar"
        Me.btn_ELIMINAR_RESPUESTA_ALEATORIA.UseVisualStyleBackColor = True
        '
        'btn_AÑADIR_RESPUESTA_ALEATORIA
        '
        Me.btn_AÑADIR_RESPUESTA_ALEATORIA.Location = New System.Drawing.Point(858, 377)
        Me.btn_AÑADIR_RESPUESTA_ALEATORIA.Name = "btn_AÑADIR_RESPUESTA_ALEATORIA"
        Me.btn_AÑADIR_RESPUESTA_ALEATORIA.Size = New System.Drawing.Size(75, 23)
        Me.btn_AÑADIR_RESPUESTA_ALEATORIA.TabIndex = 67
        Me.btn_AÑADIR_RESPUESTA_ALEATORIA.Text = "Añadir"
        Me.btn_AÑADIR_RESPUESTA_ALEATORIA.UseVisualStyleBackColor = True
        '
        'btn_ELIMINAR_PRE_RESPUESTA_ALEATORIA
        '
        Me.btn_ELIMINAR_PRE_RESPUESTA_ALEATORIA.Location = New System.Drawing.Point(858, 103)
        Me.btn_ELIMINAR_PRE_RESPUESTA_ALEATORIA.Name = "btn_ELIMINAR_PRE_RESPUESTA_ALEATORIA"
        Me.btn_ELIMINAR_PRE_RESPUESTA_ALEATORIA.Size = New System.Drawing.Size(75, 23)
        Me.btn_ELIMINAR_PRE_RESPUESTA_ALEATORIA.TabIndex = 66
        Me.btn_ELIMINAR_PRE_RESPUESTA_ALEATORIA.Text = "Eliminar"
        Me.btn_ELIMINAR_PRE_RESPUESTA_ALEATORIA.UseVisualStyleBackColor = True
        '
        'btn_AÑADIR_PRE_RESPUESTA_ALEATORIA
        '
        Me.btn_AÑADIR_PRE_RESPUESTA_ALEATORIA.Location = New System.Drawing.Point(858, 76)
        Me.btn_AÑADIR_PRE_RESPUESTA_ALEATORIA.Name = "btn_AÑADIR_PRE_RESPUESTA_ALEATORIA"
        Me.btn_AÑADIR_PRE_RESPUESTA_ALEATORIA.Size = New System.Drawing.Size(75, 23)
        Me.btn_AÑADIR_PRE_RESPUESTA_ALEATORIA.TabIndex = 65
        Me.btn_AÑADIR_PRE_RESPUESTA_ALEATORIA.Text = "Añadir"
        Me.btn_AÑADIR_PRE_RESPUESTA_ALEATORIA.UseVisualStyleBackColor = True
        '
        'PictureBoxPSIS_RESPUESTAS_ALEATORIAS
        '
        Me.PictureBoxPSIS_RESPUESTAS_ALEATORIAS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxPSIS_RESPUESTAS_ALEATORIAS.Location = New System.Drawing.Point(847, 6)
        Me.PictureBoxPSIS_RESPUESTAS_ALEATORIAS.Name = "PictureBoxPSIS_RESPUESTAS_ALEATORIAS"
        Me.PictureBoxPSIS_RESPUESTAS_ALEATORIAS.Size = New System.Drawing.Size(86, 56)
        Me.PictureBoxPSIS_RESPUESTAS_ALEATORIAS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPSIS_RESPUESTAS_ALEATORIAS.TabIndex = 64
        Me.PictureBoxPSIS_RESPUESTAS_ALEATORIAS.TabStop = False
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(6, 26)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(31, 13)
        Me.Label152.TabIndex = 58
        Me.Label152.Text = "PSI:"
        '
        'txt_PSI_PRE_RESPUESTAS_ALEATORIAS
        '
        Me.txt_PSI_PRE_RESPUESTAS_ALEATORIAS.Enabled = False
        Me.txt_PSI_PRE_RESPUESTAS_ALEATORIAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txt_PSI_PRE_RESPUESTAS_ALEATORIAS.Location = New System.Drawing.Point(52, 23)
        Me.txt_PSI_PRE_RESPUESTAS_ALEATORIAS.Name = "txt_PSI_PRE_RESPUESTAS_ALEATORIAS"
        Me.txt_PSI_PRE_RESPUESTAS_ALEATORIAS.Size = New System.Drawing.Size(165, 20)
        Me.txt_PSI_PRE_RESPUESTAS_ALEATORIAS.TabIndex = 59
        '
        'lsb_RESPUESTAS_ALEATORIAS
        '
        Me.lsb_RESPUESTAS_ALEATORIAS.FormattingEnabled = True
        Me.lsb_RESPUESTAS_ALEATORIAS.Location = New System.Drawing.Point(6, 351)
        Me.lsb_RESPUESTAS_ALEATORIAS.Name = "lsb_RESPUESTAS_ALEATORIAS"
        Me.lsb_RESPUESTAS_ALEATORIAS.Size = New System.Drawing.Size(833, 264)
        Me.lsb_RESPUESTAS_ALEATORIAS.TabIndex = 54
        '
        'lsb_PRE_RESPUESTAS_ALEATORIAS
        '
        Me.lsb_PRE_RESPUESTAS_ALEATORIAS.FormattingEnabled = True
        Me.lsb_PRE_RESPUESTAS_ALEATORIAS.Location = New System.Drawing.Point(6, 76)
        Me.lsb_PRE_RESPUESTAS_ALEATORIAS.Name = "lsb_PRE_RESPUESTAS_ALEATORIAS"
        Me.lsb_PRE_RESPUESTAS_ALEATORIAS.Size = New System.Drawing.Size(833, 238)
        Me.lsb_PRE_RESPUESTAS_ALEATORIAS.TabIndex = 53
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(6, 60)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(160, 13)
        Me.Label150.TabIndex = 52
        Me.Label150.Text = "Pre-Respuestas Aleatorias:"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(3, 338)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(136, 13)
        Me.Label151.TabIndex = 51
        Me.Label151.Text = "Respuestas aleatorias:"
        '
        'TabPagePSI_RESPUESTAS_PREDEFINIDAS
        '
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.Controls.Add(Me.Button18)
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.Controls.Add(Me.Button16)
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.Controls.Add(Me.Button17)
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.Controls.Add(Me.Button15)
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.Controls.Add(Me.Button14)
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.Controls.Add(Me.Label159)
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.Controls.Add(Me.Label158)
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.Controls.Add(Me.rtxt_RESPUESTAS_PREDEFINIDAS)
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.Controls.Add(Me.txt_TOPICO_RESPUESTA_PREDEFINIDA)
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.Controls.Add(Me.TvwTopicoPredefinidos)
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.Controls.Add(Me.Button13)
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.Controls.Add(Me.Label147)
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.Controls.Add(Me.txt_PSI_RESP_PREDEFINIDAS)
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.Controls.Add(Me.DataGrid_PSIS_RESPUESTAS_PREDEFINIDAS)
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.Controls.Add(Me.lbl_RESPUESTAS_PREDEFINIDAS_PARA_TOPICOS_TABULADOS)
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.Location = New System.Drawing.Point(4, 22)
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.Name = "TabPagePSI_RESPUESTAS_PREDEFINIDAS"
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.Size = New System.Drawing.Size(1039, 668)
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.TabIndex = 1
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.Text = "Resp. Predefinidas"
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(669, 266)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(181, 38)
        Me.Button18.TabIndex = 71
        Me.Button18.Text = "Traspasar"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(421, 398)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(181, 38)
        Me.Button16.TabIndex = 70
        Me.Button16.Text = "Recargar Listado"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(421, 310)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(181, 38)
        Me.Button17.TabIndex = 69
        Me.Button17.Text = "Añadir Sinónimo"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(421, 354)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(181, 38)
        Me.Button15.TabIndex = 68
        Me.Button15.Text = "Eliminar Item Seleccionado"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(421, 266)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(181, 38)
        Me.Button14.TabIndex = 67
        Me.Button14.Text = "Añadir Tópico"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(418, 73)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(61, 13)
        Me.Label159.TabIndex = 66
        Me.Label159.Text = "Respuesta:"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(418, 34)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(43, 13)
        Me.Label158.TabIndex = 65
        Me.Label158.Text = "Tópico:"
        '
        'rtxt_RESPUESTAS_PREDEFINIDAS
        '
        Me.rtxt_RESPUESTAS_PREDEFINIDAS.Location = New System.Drawing.Point(421, 89)
        Me.rtxt_RESPUESTAS_PREDEFINIDAS.Name = "rtxt_RESPUESTAS_PREDEFINIDAS"
        Me.rtxt_RESPUESTAS_PREDEFINIDAS.Size = New System.Drawing.Size(359, 154)
        Me.rtxt_RESPUESTAS_PREDEFINIDAS.TabIndex = 64
        Me.rtxt_RESPUESTAS_PREDEFINIDAS.Text = ""
        '
        'txt_TOPICO_RESPUESTA_PREDEFINIDA
        '
        Me.txt_TOPICO_RESPUESTA_PREDEFINIDA.Enabled = False
        Me.txt_TOPICO_RESPUESTA_PREDEFINIDA.Location = New System.Drawing.Point(421, 50)
        Me.txt_TOPICO_RESPUESTA_PREDEFINIDA.Name = "txt_TOPICO_RESPUESTA_PREDEFINIDA"
        Me.txt_TOPICO_RESPUESTA_PREDEFINIDA.Size = New System.Drawing.Size(234, 20)
        Me.txt_TOPICO_RESPUESTA_PREDEFINIDA.TabIndex = 62
        '
        'TvwTopicoPredefinidos
        '
        Me.TvwTopicoPredefinidos.HideSelection = False
        Me.TvwTopicoPredefinidos.Location = New System.Drawing.Point(9, 50)
        Me.TvwTopicoPredefinidos.Name = "TvwTopicoPredefinidos"
        Me.TvwTopicoPredefinidos.Size = New System.Drawing.Size(363, 543)
        Me.TvwTopicoPredefinidos.TabIndex = 61
        '
        'Button13
        '
        Me.Button13.AutoSize = True
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button13.Location = New System.Drawing.Point(794, 14)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(181, 38)
        Me.Button13.TabIndex = 60
        Me.Button13.Text = "Generar Código Inform"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(8, 14)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(31, 13)
        Me.Label147.TabIndex = 58
        Me.Label147.Text = "PSI:"
        '
        'txt_PSI_RESP_PREDEFINIDAS
        '
        Me.txt_PSI_RESP_PREDEFINIDAS.Enabled = False
        Me.txt_PSI_RESP_PREDEFINIDAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txt_PSI_RESP_PREDEFINIDAS.Location = New System.Drawing.Point(54, 11)
        Me.txt_PSI_RESP_PREDEFINIDAS.Name = "txt_PSI_RESP_PREDEFINIDAS"
        Me.txt_PSI_RESP_PREDEFINIDAS.Size = New System.Drawing.Size(164, 20)
        Me.txt_PSI_RESP_PREDEFINIDAS.TabIndex = 59
        '
        'DataGrid_PSIS_RESPUESTAS_PREDEFINIDAS
        '
        Me.DataGrid_PSIS_RESPUESTAS_PREDEFINIDAS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGrid_PSIS_RESPUESTAS_PREDEFINIDAS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_PSIS_RESPUESTAS_PREDEFINIDAS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.DataGrid_PSIS_RESPUESTAS_PREDEFINIDAS.Location = New System.Drawing.Point(946, 0)
        Me.DataGrid_PSIS_RESPUESTAS_PREDEFINIDAS.Name = "DataGrid_PSIS_RESPUESTAS_PREDEFINIDAS"
        Me.DataGrid_PSIS_RESPUESTAS_PREDEFINIDAS.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGrid_PSIS_RESPUESTAS_PREDEFINIDAS.RowHeadersVisible = False
        Me.DataGrid_PSIS_RESPUESTAS_PREDEFINIDAS.Size = New System.Drawing.Size(50, 64)
        Me.DataGrid_PSIS_RESPUESTAS_PREDEFINIDAS.TabIndex = 49
        Me.DataGrid_PSIS_RESPUESTAS_PREDEFINIDAS.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.Frozen = True
        Me.DataGridViewTextBoxColumn3.HeaderText = "Tópico"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 200
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.HeaderText = "Respuesta"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'lbl_RESPUESTAS_PREDEFINIDAS_PARA_TOPICOS_TABULADOS
        '
        Me.lbl_RESPUESTAS_PREDEFINIDAS_PARA_TOPICOS_TABULADOS.AutoSize = True
        Me.lbl_RESPUESTAS_PREDEFINIDAS_PARA_TOPICOS_TABULADOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_RESPUESTAS_PREDEFINIDAS_PARA_TOPICOS_TABULADOS.Location = New System.Drawing.Point(6, 34)
        Me.lbl_RESPUESTAS_PREDEFINIDAS_PARA_TOPICOS_TABULADOS.Name = "lbl_RESPUESTAS_PREDEFINIDAS_PARA_TOPICOS_TABULADOS"
        Me.lbl_RESPUESTAS_PREDEFINIDAS_PARA_TOPICOS_TABULADOS.Size = New System.Drawing.Size(283, 13)
        Me.lbl_RESPUESTAS_PREDEFINIDAS_PARA_TOPICOS_TABULADOS.TabIndex = 50
        Me.lbl_RESPUESTAS_PREDEFINIDAS_PARA_TOPICOS_TABULADOS.Text = "Respuestas predefinidas para tópicos tabulados:"
        '
        'TabPagePSI_INSTEADS
        '
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label156)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label157)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label148)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.txt_PSIS_INSTEAD)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label119)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.TextBox32)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label120)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label121)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label107)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.TextBox28)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label111)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label112)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label108)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.TextBox29)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label109)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label110)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.TextBox26)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label66)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label104)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.TextBox27)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label105)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label106)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.TextBox4)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label100)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label101)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.TextBox5)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label102)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label103)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.TextBox2)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label99)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.lbl_PSI_COGER)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.lbl_PSI_PON_A)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.TextBox1)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.lbl_PSI_PON_A_)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label68)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.txt_PSI_INSTEAD_ESCRIBE_COGER_A)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.lbl_PSI_INSTEAD_COGER_A)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.lbl_PSI_INSTEAD_ESCRIBE)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.CheckBox7)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label143)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.TextBox55)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label144)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label145)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label140)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.TextBox40)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label141)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label142)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label137)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.TextBox39)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label138)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label139)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label134)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.TextBox38)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label135)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label136)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label116)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label117)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.txt_PSI_OBJETO_QUE_SE_LE_LANZA)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label118)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.lbl_PSI_LANZAR_OBJETO)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.txt_PSI_ESCRIBE_LANZAR_OBJETO)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label133)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label122)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label123)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.txt_PSI_OBJETO_QUE_SE_LE_DA)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label124)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.lbl_PSI_DAR_OBJETO)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.txt_PSI_ESCRIBE_DAR_OBJETO)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label132)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label131)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label113)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.TextBox30)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label114)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label115)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label129)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.txt_PSI_OBJETO_QUE_SE_LE_MUESTRA)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label126)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.lbl_PSI_MOSTRAR_OBJETO)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.txt_PSI_ESCRIBE_MOSTRAR_OBJETO)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.Label128)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.chk_PSI_DAR_OBJETO)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.chk_PSI_COGERLO)
        Me.TabPagePSI_INSTEADS.Controls.Add(Me.lbl_PSI_INSTEAD_EN_LUGAR_DE)
        Me.TabPagePSI_INSTEADS.Location = New System.Drawing.Point(4, 22)
        Me.TabPagePSI_INSTEADS.Name = "TabPagePSI_INSTEADS"
        Me.TabPagePSI_INSTEADS.Size = New System.Drawing.Size(1039, 668)
        Me.TabPagePSI_INSTEADS.TabIndex = 3
        Me.TabPagePSI_INSTEADS.Text = "Insteads"
        Me.TabPagePSI_INSTEADS.UseVisualStyleBackColor = True
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Red
        Me.Label156.Location = New System.Drawing.Point(321, 325)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(360, 108)
        Me.Label156.TabIndex = 146
        Me.Label156.Text = "TO-DO"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(78, 252)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(883, 73)
        Me.Label157.TabIndex = 145
        Me.Label157.Text = "Esta pestaña aún no funciona"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(16, 8)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(31, 13)
        Me.Label148.TabIndex = 143
        Me.Label148.Text = "PSI:"
        '
        'txt_PSIS_INSTEAD
        '
        Me.txt_PSIS_INSTEAD.Enabled = False
        Me.txt_PSIS_INSTEAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txt_PSIS_INSTEAD.ForeColor = System.Drawing.Color.Red
        Me.txt_PSIS_INSTEAD.Location = New System.Drawing.Point(62, 5)
        Me.txt_PSIS_INSTEAD.Name = "txt_PSIS_INSTEAD"
        Me.txt_PSIS_INSTEAD.Size = New System.Drawing.Size(164, 20)
        Me.txt_PSIS_INSTEAD.TabIndex = 144
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(62, 416)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(24, 13)
        Me.Label119.TabIndex = 142
        Me.Label119.Text = "PSI"
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(166, 413)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(798, 20)
        Me.TextBox32.TabIndex = 141
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(5, 416)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(48, 13)
        Me.Label120.TabIndex = 140
        Me.Label120.Text = "Abre a:"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(163, 398)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(53, 13)
        Me.Label121.TabIndex = 139
        Me.Label121.Text = "Escribe:"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(72, 377)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(24, 13)
        Me.Label107.TabIndex = 138
        Me.Label107.Text = "PSI"
        '
        'TextBox28
        '
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(166, 374)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(795, 20)
        Me.TextBox28.TabIndex = 137
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(4, 377)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(69, 13)
        Me.Label111.TabIndex = 136
        Me.Label111.Text = "Registra a:"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(163, 358)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(53, 13)
        Me.Label112.TabIndex = 135
        Me.Label112.Text = "Escribe:"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(73, 172)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(24, 13)
        Me.Label108.TabIndex = 134
        Me.Label108.Text = "PSI"
        '
        'TextBox29
        '
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(166, 169)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(795, 20)
        Me.TextBox29.TabIndex = 133
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(4, 172)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(69, 13)
        Me.Label109.TabIndex = 132
        Me.Label109.Text = "Examina a:"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(163, 155)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(53, 13)
        Me.Label110.TabIndex = 131
        Me.Label110.Text = "Escribe:"
        '
        'TextBox26
        '
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(166, 246)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(126, 20)
        Me.TextBox26.TabIndex = 130
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(163, 231)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(21, 13)
        Me.Label66.TabIndex = 129
        Me.Label66.Text = "en"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(52, 249)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(24, 13)
        Me.Label104.TabIndex = 128
        Me.Label104.Text = "PSI"
        '
        'TextBox27
        '
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(298, 246)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(663, 20)
        Me.TextBox27.TabIndex = 127
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(4, 249)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(48, 13)
        Me.Label105.TabIndex = 126
        Me.Label105.Text = "Deja a:"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(295, 232)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(53, 13)
        Me.Label106.TabIndex = 125
        Me.Label106.Text = "Escribe:"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(166, 335)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(126, 20)
        Me.TextBox4.TabIndex = 124
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(163, 319)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(21, 13)
        Me.Label100.TabIndex = 123
        Me.Label100.Text = "de"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(52, 338)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(24, 13)
        Me.Label101.TabIndex = 122
        Me.Label101.Text = "PSI"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(298, 335)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(663, 20)
        Me.TextBox5.TabIndex = 121
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(4, 338)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(51, 13)
        Me.Label102.TabIndex = 120
        Me.Label102.Text = "Saca a:"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(295, 319)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(53, 13)
        Me.Label103.TabIndex = 119
        Me.Label103.Text = "Escribe:"
    End Sub

End Class
