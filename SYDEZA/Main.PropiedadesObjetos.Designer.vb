Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        '
        'chk_Objeto_Ubicuo
        '
        Me.chk_Objeto_Ubicuo.AutoSize = True
        Me.chk_Objeto_Ubicuo.Location = New System.Drawing.Point(18, 28)
        Me.chk_Objeto_Ubicuo.Name = "chk_Objeto_Ubicuo"
        Me.chk_Objeto_Ubicuo.Size = New System.Drawing.Size(60, 17)
        Me.chk_Objeto_Ubicuo.TabIndex = 0
        Me.chk_Objeto_Ubicuo.Text = "Ubicuo"
        Me.chk_Objeto_Ubicuo.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.pic_INTERRUPTOROFF)
        Me.GroupBox12.Controls.Add(Me.pic_INTERRUPTORON)
        Me.GroupBox12.Controls.Add(Me.chk_Objeto_Interruptor_OFF)
        Me.GroupBox12.Controls.Add(Me.chk_Objeto_Interruptor_ON)
        Me.GroupBox12.Location = New System.Drawing.Point(586, 487)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(180, 111)
        Me.GroupBox12.TabIndex = 8
        Me.GroupBox12.TabStop = False
        '
        'pic_INTERRUPTOROFF
        '
        Me.pic_INTERRUPTOROFF.Image = CType(resources.GetObject("pic_INTERRUPTOROFF.Image"), System.Drawing.Image)
        Me.pic_INTERRUPTOROFF.Location = New System.Drawing.Point(117, 56)
        Me.pic_INTERRUPTOROFF.Name = "pic_INTERRUPTOROFF"
        Me.pic_INTERRUPTOROFF.Size = New System.Drawing.Size(37, 33)
        Me.pic_INTERRUPTOROFF.TabIndex = 8
        Me.pic_INTERRUPTOROFF.TabStop = False
        Me.pic_INTERRUPTOROFF.Visible = False
        '
        'pic_INTERRUPTORON
        '
        Me.pic_INTERRUPTORON.Image = CType(resources.GetObject("pic_INTERRUPTORON.Image"), System.Drawing.Image)
        Me.pic_INTERRUPTORON.Location = New System.Drawing.Point(117, 17)
        Me.pic_INTERRUPTORON.Name = "pic_INTERRUPTORON"
        Me.pic_INTERRUPTORON.Size = New System.Drawing.Size(37, 33)
        Me.pic_INTERRUPTORON.TabIndex = 7
        Me.pic_INTERRUPTORON.TabStop = False
        Me.pic_INTERRUPTORON.Visible = False
        '
        'chk_Objeto_Interruptor_OFF
        '
        Me.chk_Objeto_Interruptor_OFF.AutoSize = True
        Me.chk_Objeto_Interruptor_OFF.Location = New System.Drawing.Point(10, 63)
        Me.chk_Objeto_Interruptor_OFF.Name = "chk_Objeto_Interruptor_OFF"
        Me.chk_Objeto_Interruptor_OFF.Size = New System.Drawing.Size(97, 17)
        Me.chk_Objeto_Interruptor_OFF.TabIndex = 1
        Me.chk_Objeto_Interruptor_OFF.Text = "Interruptor OFF"
        Me.chk_Objeto_Interruptor_OFF.UseVisualStyleBackColor = True
        '
        'chk_Objeto_Interruptor_ON
        '
        Me.chk_Objeto_Interruptor_ON.AutoSize = True
        Me.chk_Objeto_Interruptor_ON.Location = New System.Drawing.Point(10, 28)
        Me.chk_Objeto_Interruptor_ON.Name = "chk_Objeto_Interruptor_ON"
        Me.chk_Objeto_Interruptor_ON.Size = New System.Drawing.Size(93, 17)
        Me.chk_Objeto_Interruptor_ON.TabIndex = 0
        Me.chk_Objeto_Interruptor_ON.Text = "Interruptor ON"
        Me.chk_Objeto_Interruptor_ON.UseVisualStyleBackColor = True
        '
        'gROUPBOX
        '
        Me.gROUPBOX.Controls.Add(Me.GroupBox8)
        Me.gROUPBOX.Location = New System.Drawing.Point(197, 487)
        Me.gROUPBOX.Name = "gROUPBOX"
        Me.gROUPBOX.Size = New System.Drawing.Size(174, 70)
        Me.gROUPBOX.TabIndex = 7
        Me.gROUPBOX.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.btn_Sinónimos)
        Me.GroupBox8.Location = New System.Drawing.Point(36, 15)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(107, 46)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.TabStop = False
        '
        'btn_Sinónimos
        '
        Me.btn_Sinónimos.Location = New System.Drawing.Point(3, 9)
        Me.btn_Sinónimos.Name = "btn_Sinónimos"
        Me.btn_Sinónimos.Size = New System.Drawing.Size(101, 33)
        Me.btn_Sinónimos.TabIndex = 0
        Me.btn_Sinónimos.Text = "Sinónimos"
        Me.btn_Sinónimos.UseVisualStyleBackColor = True
        '
        'lbl_Nombre_Objeto
        '
        Me.lbl_Nombre_Objeto.AutoSize = True
        Me.lbl_Nombre_Objeto.Location = New System.Drawing.Point(84, 30)
        Me.lbl_Nombre_Objeto.Name = "lbl_Nombre_Objeto"
        Me.lbl_Nombre_Objeto.Size = New System.Drawing.Size(41, 13)
        Me.lbl_Nombre_Objeto.TabIndex = 6
        Me.lbl_Nombre_Objeto.Text = "Objeto:"
        '
        'txt_Nombre_Objeto
        '
        Me.txt_Nombre_Objeto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Nombre_Objeto.Location = New System.Drawing.Point(87, 45)
        Me.txt_Nombre_Objeto.Name = "txt_Nombre_Objeto"
        Me.txt_Nombre_Objeto.Size = New System.Drawing.Size(166, 20)
        Me.txt_Nombre_Objeto.TabIndex = 1
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.pic_CERRADO)
        Me.GroupBox9.Controls.Add(Me.pic_APERTURABLE)
        Me.GroupBox9.Controls.Add(Me.pic_CERRADO_CON_LLAVE)
        Me.GroupBox9.Controls.Add(Me.pic_TRANSPARENTE)
        Me.GroupBox9.Controls.Add(Me.pic_CONTENEDOR)
        Me.GroupBox9.Controls.Add(Me.txt_Objeto_Capacidad_De_Carga)
        Me.GroupBox9.Controls.Add(Me.pic_ENTRABLE)
        Me.GroupBox9.Controls.Add(Me.chk_Objeto_Transparente)
        Me.GroupBox9.Controls.Add(Me.chk_Objeto_Capacidad_De_Carga)
        Me.GroupBox9.Controls.Add(Me.chk_Objeto_Cerrado_Con_llave)
        Me.GroupBox9.Controls.Add(Me.chk_Objeto_Cerrado)
        Me.GroupBox9.Controls.Add(Me.chk_Objeto_Aperturable)
        Me.GroupBox9.Controls.Add(Me.chk_Objeto_Contenedor)
        Me.GroupBox9.Controls.Add(Me.chk_Objeto_Entrable)
        Me.GroupBox9.Location = New System.Drawing.Point(377, 303)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(200, 295)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.TabStop = False
        '
        'pic_CERRADO
        '
        Me.pic_CERRADO.Image = CType(resources.GetObject("pic_CERRADO.Image"), System.Drawing.Image)
        Me.pic_CERRADO.Location = New System.Drawing.Point(145, 176)
        Me.pic_CERRADO.Name = "pic_CERRADO"
        Me.pic_CERRADO.Size = New System.Drawing.Size(37, 33)
        Me.pic_CERRADO.TabIndex = 10
        Me.pic_CERRADO.TabStop = False
        Me.pic_CERRADO.Visible = False
        '
        'pic_APERTURABLE
        '
        Me.pic_APERTURABLE.Image = CType(resources.GetObject("pic_APERTURABLE.Image"), System.Drawing.Image)
        Me.pic_APERTURABLE.Location = New System.Drawing.Point(145, 95)
        Me.pic_APERTURABLE.Name = "pic_APERTURABLE"
        Me.pic_APERTURABLE.Size = New System.Drawing.Size(37, 33)
        Me.pic_APERTURABLE.TabIndex = 9
        Me.pic_APERTURABLE.TabStop = False
        Me.pic_APERTURABLE.Visible = False
        '
        'pic_CERRADO_CON_LLAVE
        '
        Me.pic_CERRADO_CON_LLAVE.Image = CType(resources.GetObject("pic_CERRADO_CON_LLAVE.Image"), System.Drawing.Image)
        Me.pic_CERRADO_CON_LLAVE.Location = New System.Drawing.Point(145, 217)
        Me.pic_CERRADO_CON_LLAVE.Name = "pic_CERRADO_CON_LLAVE"
        Me.pic_CERRADO_CON_LLAVE.Size = New System.Drawing.Size(37, 33)
        Me.pic_CERRADO_CON_LLAVE.TabIndex = 8
        Me.pic_CERRADO_CON_LLAVE.TabStop = False
        Me.pic_CERRADO_CON_LLAVE.Visible = False
        '
        'pic_TRANSPARENTE
        '
        Me.pic_TRANSPARENTE.Image = CType(resources.GetObject("pic_TRANSPARENTE.Image"), System.Drawing.Image)
        Me.pic_TRANSPARENTE.Location = New System.Drawing.Point(145, 55)
        Me.pic_TRANSPARENTE.Name = "pic_TRANSPARENTE"
        Me.pic_TRANSPARENTE.Size = New System.Drawing.Size(37, 33)
        Me.pic_TRANSPARENTE.TabIndex = 7
        Me.pic_TRANSPARENTE.TabStop = False
        Me.pic_TRANSPARENTE.Visible = False
        '
        'pic_CONTENEDOR
        '
        Me.pic_CONTENEDOR.Image = CType(resources.GetObject("pic_CONTENEDOR.Image"), System.Drawing.Image)
        Me.pic_CONTENEDOR.Location = New System.Drawing.Point(145, 13)
        Me.pic_CONTENEDOR.Name = "pic_CONTENEDOR"
        Me.pic_CONTENEDOR.Size = New System.Drawing.Size(37, 33)
        Me.pic_CONTENEDOR.TabIndex = 6
        Me.pic_CONTENEDOR.TabStop = False
        Me.pic_CONTENEDOR.Visible = False
        '
        'txt_Objeto_Capacidad_De_Carga
        '
        Me.txt_Objeto_Capacidad_De_Carga.Location = New System.Drawing.Point(144, 261)
        Me.txt_Objeto_Capacidad_De_Carga.Name = "txt_Objeto_Capacidad_De_Carga"
        Me.txt_Objeto_Capacidad_De_Carga.Size = New System.Drawing.Size(37, 20)
        Me.txt_Objeto_Capacidad_De_Carga.TabIndex = 5
        Me.txt_Objeto_Capacidad_De_Carga.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt_Objeto_Capacidad_De_Carga.Visible = False
        '
        'pic_ENTRABLE
        '
        Me.pic_ENTRABLE.Image = CType(resources.GetObject("pic_ENTRABLE.Image"), System.Drawing.Image)
        Me.pic_ENTRABLE.Location = New System.Drawing.Point(144, 136)
        Me.pic_ENTRABLE.Name = "pic_ENTRABLE"
        Me.pic_ENTRABLE.Size = New System.Drawing.Size(37, 33)
        Me.pic_ENTRABLE.TabIndex = 11
        Me.pic_ENTRABLE.TabStop = False
        Me.pic_ENTRABLE.Visible = False
        '
        'chk_Objeto_Transparente
        '
        Me.chk_Objeto_Transparente.AutoSize = True
        Me.chk_Objeto_Transparente.Location = New System.Drawing.Point(16, 61)
        Me.chk_Objeto_Transparente.Name = "chk_Objeto_Transparente"
        Me.chk_Objeto_Transparente.Size = New System.Drawing.Size(89, 17)
        Me.chk_Objeto_Transparente.TabIndex = 0
        Me.chk_Objeto_Transparente.Text = "Transparente"
        Me.chk_Objeto_Transparente.UseVisualStyleBackColor = True
        '
        'chk_Objeto_Capacidad_De_Carga
        '
        Me.chk_Objeto_Capacidad_De_Carga.AutoSize = True
        Me.chk_Objeto_Capacidad_De_Carga.Location = New System.Drawing.Point(16, 263)
        Me.chk_Objeto_Capacidad_De_Carga.Name = "chk_Objeto_Capacidad_De_Carga"
        Me.chk_Objeto_Capacidad_De_Carga.Size = New System.Drawing.Size(122, 17)
        Me.chk_Objeto_Capacidad_De_Carga.TabIndex = 4
        Me.chk_Objeto_Capacidad_De_Carga.Text = "Capacidad de carga"
        Me.chk_Objeto_Capacidad_De_Carga.UseVisualStyleBackColor = True
        '
        'chk_Objeto_Cerrado_Con_llave
        '
        Me.chk_Objeto_Cerrado_Con_llave.AutoSize = True
        Me.chk_Objeto_Cerrado_Con_llave.Location = New System.Drawing.Point(16, 228)
        Me.chk_Objeto_Cerrado_Con_llave.Name = "chk_Objeto_Cerrado_Con_llave"
        Me.chk_Objeto_Cerrado_Con_llave.Size = New System.Drawing.Size(109, 17)
        Me.chk_Objeto_Cerrado_Con_llave.TabIndex = 3
        Me.chk_Objeto_Cerrado_Con_llave.Text = "Cerrado con llave"
        Me.chk_Objeto_Cerrado_Con_llave.UseVisualStyleBackColor = True
        '
        'chk_Objeto_Cerrado
        '
        Me.chk_Objeto_Cerrado.AutoSize = True
        Me.chk_Objeto_Cerrado.Location = New System.Drawing.Point(16, 187)
        Me.chk_Objeto_Cerrado.Name = "chk_Objeto_Cerrado"
        Me.chk_Objeto_Cerrado.Size = New System.Drawing.Size(63, 17)
        Me.chk_Objeto_Cerrado.TabIndex = 2
        Me.chk_Objeto_Cerrado.Text = "Cerrado"
        Me.chk_Objeto_Cerrado.UseVisualStyleBackColor = True
        '
        'chk_Objeto_Aperturable
        '
        Me.chk_Objeto_Aperturable.AutoSize = True
        Me.chk_Objeto_Aperturable.Location = New System.Drawing.Point(16, 102)
        Me.chk_Objeto_Aperturable.Name = "chk_Objeto_Aperturable"
        Me.chk_Objeto_Aperturable.Size = New System.Drawing.Size(80, 17)
        Me.chk_Objeto_Aperturable.TabIndex = 1
        Me.chk_Objeto_Aperturable.Text = "Aperturable"
        Me.chk_Objeto_Aperturable.UseVisualStyleBackColor = True
        '
        'chk_Objeto_Contenedor
        '
        Me.chk_Objeto_Contenedor.AutoSize = True
        Me.chk_Objeto_Contenedor.Location = New System.Drawing.Point(16, 19)
        Me.chk_Objeto_Contenedor.Name = "chk_Objeto_Contenedor"
        Me.chk_Objeto_Contenedor.Size = New System.Drawing.Size(81, 17)
        Me.chk_Objeto_Contenedor.TabIndex = 0
        Me.chk_Objeto_Contenedor.Text = "Contenedor"
        Me.chk_Objeto_Contenedor.UseVisualStyleBackColor = True
        '
        'chk_Objeto_Entrable
        '
        Me.chk_Objeto_Entrable.AutoSize = True
        Me.chk_Objeto_Entrable.Location = New System.Drawing.Point(16, 144)
        Me.chk_Objeto_Entrable.Name = "chk_Objeto_Entrable"
        Me.chk_Objeto_Entrable.Size = New System.Drawing.Size(65, 17)
        Me.chk_Objeto_Entrable.TabIndex = 1
        Me.chk_Objeto_Entrable.Text = "Entrable"
        Me.chk_Objeto_Entrable.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.pic_LUMINOSO)
        Me.GroupBox20.Controls.Add(Me.pic_COGIDO)
        Me.GroupBox20.Controls.Add(Me.pic_PORTABLE)
        Me.GroupBox20.Controls.Add(Me.pic_FIJO_EN_UN_SITIO)
        Me.GroupBox20.Controls.Add(Me.chk_Objeto_Luminoso)
        Me.GroupBox20.Controls.Add(Me.pic_EMPUJABLE)
        Me.GroupBox20.Controls.Add(Me.pic_ESCENARIO)
        Me.GroupBox20.Controls.Add(Me.pic_LLEVABLE_PUESTO)
        Me.GroupBox20.Controls.Add(Me.pic_COMESTIBLE)
        Me.GroupBox20.Controls.Add(Me.chk_Objeto_Cogido)
        Me.GroupBox20.Controls.Add(Me.chk_Objeto_Portable)
        Me.GroupBox20.Controls.Add(Me.chk_Objeto_Fijo_En_El_Sitio)
        Me.GroupBox20.Controls.Add(Me.chk_Objeto_Empujable)
        Me.GroupBox20.Controls.Add(Me.chk_Objeto_Escenario)
        Me.GroupBox20.Controls.Add(Me.chk_Objeto_Llevable_Puesto)
        Me.GroupBox20.Controls.Add(Me.chk_Objeto_Comestible)
        Me.GroupBox20.Location = New System.Drawing.Point(586, 303)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(364, 178)
        Me.GroupBox20.TabIndex = 4
        Me.GroupBox20.TabStop = False
        '
        'pic_LUMINOSO
        '
        Me.pic_LUMINOSO.Image = CType(resources.GetObject("pic_LUMINOSO.Image"), System.Drawing.Image)
        Me.pic_LUMINOSO.Location = New System.Drawing.Point(308, 131)
        Me.pic_LUMINOSO.Name = "pic_LUMINOSO"
        Me.pic_LUMINOSO.Size = New System.Drawing.Size(37, 33)
        Me.pic_LUMINOSO.TabIndex = 7
        Me.pic_LUMINOSO.TabStop = False
        Me.pic_LUMINOSO.Visible = False
        '
        'pic_COGIDO
        '
        Me.pic_COGIDO.Image = CType(resources.GetObject("pic_COGIDO.Image"), System.Drawing.Image)
        Me.pic_COGIDO.Location = New System.Drawing.Point(308, 92)
        Me.pic_COGIDO.Name = "pic_COGIDO"
        Me.pic_COGIDO.Size = New System.Drawing.Size(37, 33)
        Me.pic_COGIDO.TabIndex = 17
        Me.pic_COGIDO.TabStop = False
        Me.pic_COGIDO.Visible = False
        '
        'pic_PORTABLE
        '
        Me.pic_PORTABLE.Image = CType(resources.GetObject("pic_PORTABLE.Image"), System.Drawing.Image)
        Me.pic_PORTABLE.Location = New System.Drawing.Point(308, 53)
        Me.pic_PORTABLE.Name = "pic_PORTABLE"
        Me.pic_PORTABLE.Size = New System.Drawing.Size(37, 33)
        Me.pic_PORTABLE.TabIndex = 16
        Me.pic_PORTABLE.TabStop = False
        Me.pic_PORTABLE.Visible = False
        '
        'pic_FIJO_EN_UN_SITIO
        '
        Me.pic_FIJO_EN_UN_SITIO.Image = CType(resources.GetObject("pic_FIJO_EN_UN_SITIO.Image"), System.Drawing.Image)
        Me.pic_FIJO_EN_UN_SITIO.Location = New System.Drawing.Point(308, 12)
        Me.pic_FIJO_EN_UN_SITIO.Name = "pic_FIJO_EN_UN_SITIO"
        Me.pic_FIJO_EN_UN_SITIO.Size = New System.Drawing.Size(37, 33)
        Me.pic_FIJO_EN_UN_SITIO.TabIndex = 15
        Me.pic_FIJO_EN_UN_SITIO.TabStop = False
        Me.pic_FIJO_EN_UN_SITIO.Visible = False
        '
        'chk_Objeto_Luminoso
        '
        Me.chk_Objeto_Luminoso.AutoSize = True
        Me.chk_Objeto_Luminoso.Location = New System.Drawing.Point(204, 139)
        Me.chk_Objeto_Luminoso.Name = "chk_Objeto_Luminoso"
        Me.chk_Objeto_Luminoso.Size = New System.Drawing.Size(71, 17)
        Me.chk_Objeto_Luminoso.TabIndex = 1
        Me.chk_Objeto_Luminoso.Text = "Luminoso"
        Me.chk_Objeto_Luminoso.UseVisualStyleBackColor = True
        '
        'pic_EMPUJABLE
        '
        Me.pic_EMPUJABLE.Image = CType(resources.GetObject("pic_EMPUJABLE.Image"), System.Drawing.Image)
        Me.pic_EMPUJABLE.Location = New System.Drawing.Point(117, 131)
        Me.pic_EMPUJABLE.Name = "pic_EMPUJABLE"
        Me.pic_EMPUJABLE.Size = New System.Drawing.Size(37, 33)
        Me.pic_EMPUJABLE.TabIndex = 14
        Me.pic_EMPUJABLE.TabStop = False
        Me.pic_EMPUJABLE.Visible = False
        '
        'pic_ESCENARIO
        '
        Me.pic_ESCENARIO.Image = CType(resources.GetObject("pic_ESCENARIO.Image"), System.Drawing.Image)
        Me.pic_ESCENARIO.Location = New System.Drawing.Point(117, 90)
        Me.pic_ESCENARIO.Name = "pic_ESCENARIO"
        Me.pic_ESCENARIO.Size = New System.Drawing.Size(37, 33)
        Me.pic_ESCENARIO.TabIndex = 13
        Me.pic_ESCENARIO.TabStop = False
        Me.pic_ESCENARIO.Visible = False
        '
        'pic_LLEVABLE_PUESTO
        '
        Me.pic_LLEVABLE_PUESTO.Image = CType(resources.GetObject("pic_LLEVABLE_PUESTO.Image"), System.Drawing.Image)
        Me.pic_LLEVABLE_PUESTO.Location = New System.Drawing.Point(117, 51)
        Me.pic_LLEVABLE_PUESTO.Name = "pic_LLEVABLE_PUESTO"
        Me.pic_LLEVABLE_PUESTO.Size = New System.Drawing.Size(37, 33)
        Me.pic_LLEVABLE_PUESTO.TabIndex = 12
        Me.pic_LLEVABLE_PUESTO.TabStop = False
        Me.pic_LLEVABLE_PUESTO.Visible = False
        '
        'pic_COMESTIBLE
        '
        Me.pic_COMESTIBLE.Image = CType(resources.GetObject("pic_COMESTIBLE.Image"), System.Drawing.Image)
        Me.pic_COMESTIBLE.Location = New System.Drawing.Point(117, 12)
        Me.pic_COMESTIBLE.Name = "pic_COMESTIBLE"
        Me.pic_COMESTIBLE.Size = New System.Drawing.Size(37, 33)
        Me.pic_COMESTIBLE.TabIndex = 10
        Me.pic_COMESTIBLE.TabStop = False
        Me.pic_COMESTIBLE.Visible = False
        '
        'chk_Objeto_Cogido
        '
        Me.chk_Objeto_Cogido.AutoSize = True
        Me.chk_Objeto_Cogido.Location = New System.Drawing.Point(204, 100)
        Me.chk_Objeto_Cogido.Name = "chk_Objeto_Cogido"
        Me.chk_Objeto_Cogido.Size = New System.Drawing.Size(59, 17)
        Me.chk_Objeto_Cogido.TabIndex = 7
        Me.chk_Objeto_Cogido.Text = "Cogido"
        Me.chk_Objeto_Cogido.UseVisualStyleBackColor = True
        '
        'chk_Objeto_Portable
        '
        Me.chk_Objeto_Portable.AutoSize = True
        Me.chk_Objeto_Portable.Location = New System.Drawing.Point(204, 60)
        Me.chk_Objeto_Portable.Name = "chk_Objeto_Portable"
        Me.chk_Objeto_Portable.Size = New System.Drawing.Size(65, 17)
        Me.chk_Objeto_Portable.TabIndex = 6
        Me.chk_Objeto_Portable.Text = "Portable"
        Me.chk_Objeto_Portable.UseVisualStyleBackColor = True
        '
        'chk_Objeto_Fijo_En_El_Sitio
        '
        Me.chk_Objeto_Fijo_En_El_Sitio.AutoSize = True
        Me.chk_Objeto_Fijo_En_El_Sitio.Location = New System.Drawing.Point(204, 19)
        Me.chk_Objeto_Fijo_En_El_Sitio.Name = "chk_Objeto_Fijo_En_El_Sitio"
        Me.chk_Objeto_Fijo_En_El_Sitio.Size = New System.Drawing.Size(93, 17)
        Me.chk_Objeto_Fijo_En_El_Sitio.TabIndex = 5
        Me.chk_Objeto_Fijo_En_El_Sitio.Text = "Fijo en un sitio"
        Me.chk_Objeto_Fijo_En_El_Sitio.UseVisualStyleBackColor = True
        '
        'chk_Objeto_Empujable
        '
        Me.chk_Objeto_Empujable.AutoSize = True
        Me.chk_Objeto_Empujable.Location = New System.Drawing.Point(10, 139)
        Me.chk_Objeto_Empujable.Name = "chk_Objeto_Empujable"
        Me.chk_Objeto_Empujable.Size = New System.Drawing.Size(75, 17)
        Me.chk_Objeto_Empujable.TabIndex = 4
        Me.chk_Objeto_Empujable.Text = "Empujable"
        Me.chk_Objeto_Empujable.UseVisualStyleBackColor = True
        '
        'chk_Objeto_Escenario
        '
        Me.chk_Objeto_Escenario.AutoSize = True
        Me.chk_Objeto_Escenario.Location = New System.Drawing.Point(10, 100)
        Me.chk_Objeto_Escenario.Name = "chk_Objeto_Escenario"
        Me.chk_Objeto_Escenario.Size = New System.Drawing.Size(73, 17)
        Me.chk_Objeto_Escenario.TabIndex = 3
        Me.chk_Objeto_Escenario.Text = "Escenario"
        Me.chk_Objeto_Escenario.UseVisualStyleBackColor = True
        '
        'chk_Objeto_Llevable_Puesto
        '
        Me.chk_Objeto_Llevable_Puesto.AutoSize = True
        Me.chk_Objeto_Llevable_Puesto.Location = New System.Drawing.Point(10, 60)
        Me.chk_Objeto_Llevable_Puesto.Name = "chk_Objeto_Llevable_Puesto"
        Me.chk_Objeto_Llevable_Puesto.Size = New System.Drawing.Size(101, 17)
        Me.chk_Objeto_Llevable_Puesto.TabIndex = 2
        Me.chk_Objeto_Llevable_Puesto.Text = "Llevable puesto"
        Me.chk_Objeto_Llevable_Puesto.UseVisualStyleBackColor = True
        '
        'chk_Objeto_Comestible
        '
        Me.chk_Objeto_Comestible.AutoSize = True
        Me.chk_Objeto_Comestible.Location = New System.Drawing.Point(10, 19)
        Me.chk_Objeto_Comestible.Name = "chk_Objeto_Comestible"
        Me.chk_Objeto_Comestible.Size = New System.Drawing.Size(77, 17)
        Me.chk_Objeto_Comestible.TabIndex = 0
        Me.chk_Objeto_Comestible.Text = "Comestible"
        Me.chk_Objeto_Comestible.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.pic_LLEVADO_AL_INICIO)
        Me.GroupBox6.Controls.Add(Me.pic_LLAVE)
        Me.GroupBox6.Controls.Add(Me.cbo_PUERTA_CON_LLAVE)
        Me.GroupBox6.Controls.Add(Me.lbl_Puerta_Que_Abre_La_LLave)
        Me.GroupBox6.Controls.Add(Me.chk_Objeto_Llevada_Al_Inicio)
        Me.GroupBox6.Controls.Add(Me.chk_Objeto_Llave)
        Me.GroupBox6.Location = New System.Drawing.Point(197, 303)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(174, 169)
        Me.GroupBox6.TabIndex = 16
        Me.GroupBox6.TabStop = False
        '
        'pic_LLEVADO_AL_INICIO
        '
        Me.pic_LLEVADO_AL_INICIO.Image = CType(resources.GetObject("pic_LLEVADO_AL_INICIO.Image"), System.Drawing.Image)
        Me.pic_LLEVADO_AL_INICIO.Location = New System.Drawing.Point(129, 13)
        Me.pic_LLEVADO_AL_INICIO.Name = "pic_LLEVADO_AL_INICIO"
        Me.pic_LLEVADO_AL_INICIO.Size = New System.Drawing.Size(37, 33)
        Me.pic_LLEVADO_AL_INICIO.TabIndex = 8
        Me.pic_LLEVADO_AL_INICIO.TabStop = False
        Me.pic_LLEVADO_AL_INICIO.Visible = False
        '
        'pic_LLAVE
        '
        Me.pic_LLAVE.Image = CType(resources.GetObject("pic_LLAVE.Image"), System.Drawing.Image)
        Me.pic_LLAVE.Location = New System.Drawing.Point(129, 55)
        Me.pic_LLAVE.Name = "pic_LLAVE"
        Me.pic_LLAVE.Size = New System.Drawing.Size(37, 33)
        Me.pic_LLAVE.TabIndex = 7
        Me.pic_LLAVE.TabStop = False
        Me.pic_LLAVE.Visible = False
        '
        'cbo_PUERTA_CON_LLAVE
        '
        Me.cbo_PUERTA_CON_LLAVE.FormattingEnabled = True
        Me.cbo_PUERTA_CON_LLAVE.Location = New System.Drawing.Point(6, 116)
        Me.cbo_PUERTA_CON_LLAVE.Name = "cbo_PUERTA_CON_LLAVE"
        Me.cbo_PUERTA_CON_LLAVE.Size = New System.Drawing.Size(160, 21)
        Me.cbo_PUERTA_CON_LLAVE.TabIndex = 5
        Me.cbo_PUERTA_CON_LLAVE.Visible = False
        '
        'lbl_Puerta_Que_Abre_La_LLave
        '
        Me.lbl_Puerta_Que_Abre_La_LLave.AutoSize = True
        Me.lbl_Puerta_Que_Abre_La_LLave.Location = New System.Drawing.Point(3, 100)
        Me.lbl_Puerta_Que_Abre_La_LLave.Name = "lbl_Puerta_Que_Abre_La_LLave"
        Me.lbl_Puerta_Que_Abre_La_LLave.Size = New System.Drawing.Size(146, 13)
        Me.lbl_Puerta_Que_Abre_La_LLave.TabIndex = 3
        Me.lbl_Puerta_Que_Abre_La_LLave.Text = "Puerta/Contenedor que abre:"
        Me.lbl_Puerta_Que_Abre_La_LLave.Visible = False
        '
        'chk_Objeto_Llevada_Al_Inicio
        '
        Me.chk_Objeto_Llevada_Al_Inicio.AutoSize = True
        Me.chk_Objeto_Llevada_Al_Inicio.Location = New System.Drawing.Point(6, 19)
        Me.chk_Objeto_Llevada_Al_Inicio.Name = "chk_Objeto_Llevada_Al_Inicio"
        Me.chk_Objeto_Llevada_Al_Inicio.Size = New System.Drawing.Size(102, 17)
        Me.chk_Objeto_Llevada_Al_Inicio.TabIndex = 1
        Me.chk_Objeto_Llevada_Al_Inicio.Text = "Llevado al inicio"
        Me.chk_Objeto_Llevada_Al_Inicio.UseVisualStyleBackColor = True
        '
        'chk_Objeto_Llave
        '
        Me.chk_Objeto_Llave.AutoSize = True
        Me.chk_Objeto_Llave.Location = New System.Drawing.Point(6, 61)
        Me.chk_Objeto_Llave.Name = "chk_Objeto_Llave"
        Me.chk_Objeto_Llave.Size = New System.Drawing.Size(52, 17)
        Me.chk_Objeto_Llave.TabIndex = 2
        Me.chk_Objeto_Llave.Text = "Llave"
        Me.chk_Objeto_Llave.UseVisualStyleBackColor = True
        '
        'Objetos_Acciones_Instead_I
        '
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Button9)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Switching_Off)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label65)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Listening)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label64)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Buying)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label44)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Tasting)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label43)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Drinking)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label42)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Smelling)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label38)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Burning)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label39)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Squeezing)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label40)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Turning)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label41)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Pushing)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label32)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Pulling)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label33)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Waving)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label34)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Touching)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label35)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Kissing)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label36)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Attacking)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label37)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Taking_Off)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label26)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Wearing)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label27)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Closing)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label28)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Opening)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label29)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Switching_On)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label30)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Searching)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label31)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Looking_Under)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label25)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Examining)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label24)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Eating)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label22)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Droping)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label21)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Objeto_Instead_Taking)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label20)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label19)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label18)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.Label17)
        Me.Objetos_Acciones_Instead_I.Controls.Add(Me.txt_Nombre_Objeto1)
        Me.Objetos_Acciones_Instead_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Objetos_Acciones_Instead_I.Location = New System.Drawing.Point(4, 22)
        Me.Objetos_Acciones_Instead_I.Name = "Objetos_Acciones_Instead_I"
        Me.Objetos_Acciones_Instead_I.Padding = New System.Windows.Forms.Padding(3)
        Me.Objetos_Acciones_Instead_I.Size = New System.Drawing.Size(964, 669)
        Me.Objetos_Acciones_Instead_I.TabIndex = 1
        Me.Objetos_Acciones_Instead_I.Text = "En lugar de (I):"
        Me.Objetos_Acciones_Instead_I.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.AutoSize = True
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button9.Location = New System.Drawing.Point(777, 3)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(177, 38)
        Me.Button9.TabIndex = 58
        Me.Button9.Text = "Generar Código Inform"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.UseVisualStyleBackColor = True
        '
        'txt_Objeto_Instead_Switching_Off
        '
        Me.txt_Objeto_Instead_Switching_Off.Location = New System.Drawing.Point(592, 206)
        Me.txt_Objeto_Instead_Switching_Off.Name = "txt_Objeto_Instead_Switching_Off"
        Me.txt_Objeto_Instead_Switching_Off.Size = New System.Drawing.Size(362, 20)
        Me.txt_Objeto_Instead_Switching_Off.TabIndex = 9
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(535, 209)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(51, 13)
        Me.Label65.TabIndex = 56
        Me.Label65.Text = "Apagar:"
        '
        'txt_Objeto_Instead_Listening
        '
        Me.txt_Objeto_Instead_Listening.Location = New System.Drawing.Point(112, 614)
        Me.txt_Objeto_Instead_Listening.Name = "txt_Objeto_Instead_Listening"
        Me.txt_Objeto_Instead_Listening.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Listening.TabIndex = 26
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(6, 617)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(64, 13)
        Me.Label64.TabIndex = 54
        Me.Label64.Text = "Escuchar:"
        '
        'txt_Objeto_Instead_Buying
        '
        Me.txt_Objeto_Instead_Buying.Location = New System.Drawing.Point(112, 590)
        Me.txt_Objeto_Instead_Buying.Name = "txt_Objeto_Instead_Buying"
        Me.txt_Objeto_Instead_Buying.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Buying.TabIndex = 25
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(6, 593)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(57, 13)
        Me.Label44.TabIndex = 52
        Me.Label44.Text = "Comprar:"
        '
        'txt_Objeto_Instead_Tasting
        '
        Me.txt_Objeto_Instead_Tasting.Location = New System.Drawing.Point(112, 565)
        Me.txt_Objeto_Instead_Tasting.Name = "txt_Objeto_Instead_Tasting"
        Me.txt_Objeto_Instead_Tasting.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Tasting.TabIndex = 24
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(6, 568)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(62, 13)
        Me.Label43.TabIndex = 50
        Me.Label43.Text = "Saborear:"
        '
        'txt_Objeto_Instead_Drinking
        '
        Me.txt_Objeto_Instead_Drinking.Location = New System.Drawing.Point(112, 112)
        Me.txt_Objeto_Instead_Drinking.Name = "txt_Objeto_Instead_Drinking"
        Me.txt_Objeto_Instead_Drinking.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Drinking.TabIndex = 4
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 115)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(44, 13)
        Me.Label42.TabIndex = 48
        Me.Label42.Text = "Beber:"
        '
        'txt_Objeto_Instead_Smelling
        '
        Me.txt_Objeto_Instead_Smelling.Location = New System.Drawing.Point(112, 540)
        Me.txt_Objeto_Instead_Smelling.Name = "txt_Objeto_Instead_Smelling"
        Me.txt_Objeto_Instead_Smelling.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Smelling.TabIndex = 23
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 543)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(34, 13)
        Me.Label38.TabIndex = 46
        Me.Label38.Text = "Oler:"
        '
        'txt_Objeto_Instead_Burning
        '
        Me.txt_Objeto_Instead_Burning.Location = New System.Drawing.Point(112, 515)
        Me.txt_Objeto_Instead_Burning.Name = "txt_Objeto_Instead_Burning"
        Me.txt_Objeto_Instead_Burning.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Burning.TabIndex = 22
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 518)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(54, 13)
        Me.Label39.TabIndex = 44
        Me.Label39.Text = "Quemar:"
        '
        'txt_Objeto_Instead_Squeezing
        '
        Me.txt_Objeto_Instead_Squeezing.Location = New System.Drawing.Point(112, 492)
        Me.txt_Objeto_Instead_Squeezing.Name = "txt_Objeto_Instead_Squeezing"
        Me.txt_Objeto_Instead_Squeezing.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Squeezing.TabIndex = 21
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 495)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(60, 13)
        Me.Label40.TabIndex = 42
        Me.Label40.Text = "Retorcer:"
        '
        'txt_Objeto_Instead_Turning
        '
        Me.txt_Objeto_Instead_Turning.Location = New System.Drawing.Point(112, 468)
        Me.txt_Objeto_Instead_Turning.Name = "txt_Objeto_Instead_Turning"
        Me.txt_Objeto_Instead_Turning.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Turning.TabIndex = 20
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(6, 471)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(38, 13)
        Me.Label41.TabIndex = 40
        Me.Label41.Text = "Girar:"
        '
        'txt_Objeto_Instead_Pushing
        '
        Me.txt_Objeto_Instead_Pushing.Location = New System.Drawing.Point(112, 444)
        Me.txt_Objeto_Instead_Pushing.Name = "txt_Objeto_Instead_Pushing"
        Me.txt_Objeto_Instead_Pushing.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Pushing.TabIndex = 19
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 447)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(56, 13)
        Me.Label32.TabIndex = 38
        Me.Label32.Text = "Empujar:"
        '
        'txt_Objeto_Instead_Pulling
        '
        Me.txt_Objeto_Instead_Pulling.Location = New System.Drawing.Point(112, 420)
        Me.txt_Objeto_Instead_Pulling.Name = "txt_Objeto_Instead_Pulling"
        Me.txt_Objeto_Instead_Pulling.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Pulling.TabIndex = 18
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 423)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(55, 13)
        Me.Label33.TabIndex = 36
        Me.Label33.Text = "Tirar de:"
        '
        'txt_Objeto_Instead_Waving
        '
        Me.txt_Objeto_Instead_Waving.Location = New System.Drawing.Point(112, 396)
        Me.txt_Objeto_Instead_Waving.Name = "txt_Objeto_Instead_Waving"
        Me.txt_Objeto_Instead_Waving.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Waving.TabIndex = 17
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 399)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(44, 13)
        Me.Label34.TabIndex = 34
        Me.Label34.Text = "Agitar:"
        '
        'txt_Objeto_Instead_Touching
        '
        Me.txt_Objeto_Instead_Touching.Location = New System.Drawing.Point(112, 372)
        Me.txt_Objeto_Instead_Touching.Name = "txt_Objeto_Instead_Touching"
        Me.txt_Objeto_Instead_Touching.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Touching.TabIndex = 16
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 375)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(44, 13)
        Me.Label35.TabIndex = 32
        Me.Label35.Text = "Tocar:"
        '
        'txt_Objeto_Instead_Kissing
        '
        Me.txt_Objeto_Instead_Kissing.Location = New System.Drawing.Point(112, 349)
        Me.txt_Objeto_Instead_Kissing.Name = "txt_Objeto_Instead_Kissing"
        Me.txt_Objeto_Instead_Kissing.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Kissing.TabIndex = 15
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 352)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(43, 13)
        Me.Label36.TabIndex = 30
        Me.Label36.Text = "Besar:"
        '
        'txt_Objeto_Instead_Attacking
        '
        Me.txt_Objeto_Instead_Attacking.Location = New System.Drawing.Point(112, 326)
        Me.txt_Objeto_Instead_Attacking.Name = "txt_Objeto_Instead_Attacking"
        Me.txt_Objeto_Instead_Attacking.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Attacking.TabIndex = 14
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 329)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(54, 13)
        Me.Label37.TabIndex = 28
        Me.Label37.Text = "Romper:"
        '
        'txt_Objeto_Instead_Taking_Off
        '
        Me.txt_Objeto_Instead_Taking_Off.Location = New System.Drawing.Point(112, 302)
        Me.txt_Objeto_Instead_Taking_Off.Name = "txt_Objeto_Instead_Taking_Off"
        Me.txt_Objeto_Instead_Taking_Off.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Taking_Off.TabIndex = 13
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 305)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(56, 13)
        Me.Label26.TabIndex = 26
        Me.Label26.Text = "Quitarte:"
        '
        'txt_Objeto_Instead_Wearing
        '
        Me.txt_Objeto_Instead_Wearing.Location = New System.Drawing.Point(112, 278)
        Me.txt_Objeto_Instead_Wearing.Name = "txt_Objeto_Instead_Wearing"
        Me.txt_Objeto_Instead_Wearing.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Wearing.TabIndex = 12
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 281)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(88, 13)
        Me.Label27.TabIndex = 24
        Me.Label27.Text = "Llevar puesto:"
        '
        'txt_Objeto_Instead_Closing
        '
        Me.txt_Objeto_Instead_Closing.Location = New System.Drawing.Point(112, 254)
        Me.txt_Objeto_Instead_Closing.Name = "txt_Objeto_Instead_Closing"
        Me.txt_Objeto_Instead_Closing.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Closing.TabIndex = 11
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 257)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(45, 13)
        Me.Label28.TabIndex = 22
        Me.Label28.Text = "Cerrar:"
        '
        'txt_Objeto_Instead_Opening
        '
        Me.txt_Objeto_Instead_Opening.Location = New System.Drawing.Point(112, 230)
        Me.txt_Objeto_Instead_Opening.Name = "txt_Objeto_Instead_Opening"
        Me.txt_Objeto_Instead_Opening.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Opening.TabIndex = 10
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 233)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(37, 13)
        Me.Label29.TabIndex = 20
        Me.Label29.Text = "Abrir:"
        '
        'txt_Objeto_Instead_Switching_On
        '
        Me.txt_Objeto_Instead_Switching_On.Location = New System.Drawing.Point(112, 206)
        Me.txt_Objeto_Instead_Switching_On.Name = "txt_Objeto_Instead_Switching_On"
        Me.txt_Objeto_Instead_Switching_On.Size = New System.Drawing.Size(417, 20)
        Me.txt_Objeto_Instead_Switching_On.TabIndex = 8
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 209)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(65, 13)
        Me.Label30.TabIndex = 18
        Me.Label30.Text = "Encender:"
        '
        'txt_Objeto_Instead_Searching
        '
        Me.txt_Objeto_Instead_Searching.Location = New System.Drawing.Point(112, 183)
        Me.txt_Objeto_Instead_Searching.Name = "txt_Objeto_Instead_Searching"
        Me.txt_Objeto_Instead_Searching.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Searching.TabIndex = 7
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 186)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(50, 13)
        Me.Label31.TabIndex = 16
        Me.Label31.Text = "Buscar:"
        '
        'txt_Objeto_Instead_Looking_Under
        '
        Me.txt_Objeto_Instead_Looking_Under.Location = New System.Drawing.Point(112, 160)
        Me.txt_Objeto_Instead_Looking_Under.Name = "txt_Objeto_Instead_Looking_Under"
        Me.txt_Objeto_Instead_Looking_Under.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Looking_Under.TabIndex = 6
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 163)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(81, 13)
        Me.Label25.TabIndex = 14
        Me.Label25.Text = "Mirar debajo:"
        '
        'txt_Objeto_Instead_Examining
        '
        Me.txt_Objeto_Instead_Examining.Enabled = False
        Me.txt_Objeto_Instead_Examining.Location = New System.Drawing.Point(112, 137)
        Me.txt_Objeto_Instead_Examining.Name = "txt_Objeto_Instead_Examining"
        Me.txt_Objeto_Instead_Examining.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Examining.TabIndex = 5
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 140)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(62, 13)
        Me.Label24.TabIndex = 12
        Me.Label24.Text = "Examinar:"
        '
        'txt_Objeto_Instead_Eating
        '
        Me.txt_Objeto_Instead_Eating.Location = New System.Drawing.Point(112, 89)
        Me.txt_Objeto_Instead_Eating.Name = "txt_Objeto_Instead_Eating"
        Me.txt_Objeto_Instead_Eating.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Eating.TabIndex = 3
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 92)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(46, 13)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "Comer:"
        '
        'txt_Objeto_Instead_Droping
        '
        Me.txt_Objeto_Instead_Droping.Location = New System.Drawing.Point(112, 67)
        Me.txt_Objeto_Instead_Droping.Name = "txt_Objeto_Instead_Droping"
        Me.txt_Objeto_Instead_Droping.Size = New System.Drawing.Size(842, 20)
        Me.txt_Objeto_Instead_Droping.TabIndex = 2
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 70)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 13)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Dejar:"
    End Sub

End Class
