Imports System.ComponentModel
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "AJUSTES GENERALES"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(Main))
        Me.lbl_TEXTO_FUENTE_FILTRADO.Location = New System.Drawing.Point(479, 28)
        Me.lbl_TEXTO_FUENTE_FILTRADO.Name = "lbl_TEXTO_FUENTE_FILTRADO"
        Me.lbl_TEXTO_FUENTE_FILTRADO.Size = New System.Drawing.Size(132, 13)
        Me.lbl_TEXTO_FUENTE_FILTRADO.TabIndex = 4
        Me.lbl_TEXTO_FUENTE_FILTRADO.Text = "Texto Fuente Filtrado:"
        '
        'lbl_TEXTO_FUENTE_ORIGINAL
        '
        Me.lbl_TEXTO_FUENTE_ORIGINAL.AutoSize = True
        Me.lbl_TEXTO_FUENTE_ORIGINAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_TEXTO_FUENTE_ORIGINAL.Location = New System.Drawing.Point(3, 28)
        Me.lbl_TEXTO_FUENTE_ORIGINAL.Name = "lbl_TEXTO_FUENTE_ORIGINAL"
        Me.lbl_TEXTO_FUENTE_ORIGINAL.Size = New System.Drawing.Size(133, 13)
        Me.lbl_TEXTO_FUENTE_ORIGINAL.TabIndex = 3
        Me.lbl_TEXTO_FUENTE_ORIGINAL.Text = "Texto Fuente Original:"
        '
        'rtxt_TEXTO_FUENTE_FILTRADO
        '
        Me.rtxt_TEXTO_FUENTE_FILTRADO.ContextMenuStrip = Me.ContextMenuStripFiltrado
        Me.rtxt_TEXTO_FUENTE_FILTRADO.Location = New System.Drawing.Point(482, 44)
        Me.rtxt_TEXTO_FUENTE_FILTRADO.Name = "rtxt_TEXTO_FUENTE_FILTRADO"
        Me.rtxt_TEXTO_FUENTE_FILTRADO.Size = New System.Drawing.Size(482, 562)
        Me.rtxt_TEXTO_FUENTE_FILTRADO.TabIndex = 1
        Me.rtxt_TEXTO_FUENTE_FILTRADO.Text = ""
        '
        'ContextMenuStripFiltrado
        '
        Me.ContextMenuStripFiltrado.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6, Me.ToolStripSeparator5, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripSeparator6, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.FiltrarToolStripMenuItem1})
        Me.ContextMenuStripFiltrado.Name = "ContextMenuStrip1"
        Me.ContextMenuStripFiltrado.Size = New System.Drawing.Size(219, 250)
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Image = CType(resources.GetObject("ToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(218, 38)
        Me.ToolStripMenuItem6.Text = "Deshacer"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(215, 6)
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Image = CType(resources.GetObject("ToolStripMenuItem8.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(218, 38)
        Me.ToolStripMenuItem8.Text = "Cor&tar"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Image = CType(resources.GetObject("ToolStripMenuItem9.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem9.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(218, 38)
        Me.ToolStripMenuItem9.Text = "Co&piar"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Image = CType(resources.GetObject("ToolStripMenuItem10.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem10.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(218, 38)
        Me.ToolStripMenuItem10.Text = "Pe&gar"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(215, 6)
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Image = CType(resources.GetObject("ToolStripMenuItem11.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem11.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(218, 38)
        Me.ToolStripMenuItem11.Text = "&Seleccionar todo"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(215, 6)
        '
        'FiltrarToolStripMenuItem1
        '
        Me.FiltrarToolStripMenuItem1.Image = CType(resources.GetObject("FiltrarToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.FiltrarToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FiltrarToolStripMenuItem1.Name = "FiltrarToolStripMenuItem1"
        Me.FiltrarToolStripMenuItem1.Size = New System.Drawing.Size(218, 38)
        Me.FiltrarToolStripMenuItem1.Text = "&Filtrar"
        '
        'rtxt_TEXTO_FUENTE_ORIGINAL
        '
        Me.rtxt_TEXTO_FUENTE_ORIGINAL.ContextMenuStrip = Me.ContextMenuStripOrtografiaOriginal
        Me.rtxt_TEXTO_FUENTE_ORIGINAL.Location = New System.Drawing.Point(3, 44)
        Me.rtxt_TEXTO_FUENTE_ORIGINAL.Name = "rtxt_TEXTO_FUENTE_ORIGINAL"
        Me.rtxt_TEXTO_FUENTE_ORIGINAL.Size = New System.Drawing.Size(473, 562)
        Me.rtxt_TEXTO_FUENTE_ORIGINAL.TabIndex = 0
        Me.rtxt_TEXTO_FUENTE_ORIGINAL.Text = ""
        '
        'ContextMenuStripOrtografiaOriginal
        '
        Me.ContextMenuStripOrtografiaOriginal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripSeparator3, Me.CortarToolStripMenuItem1, Me.CopiarToolStripMenuItem1, Me.PegarToolStripMenuItem1, Me.ToolStripSeparator4, Me.SeleccionarTodoToolStripMenuItem1})
        Me.ContextMenuStripOrtografiaOriginal.Name = "ContextMenuStrip1"
        Me.ContextMenuStripOrtografiaOriginal.Size = New System.Drawing.Size(219, 206)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(218, 38)
        Me.ToolStripMenuItem4.Text = "Deshacer"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(215, 6)
        '
        'CortarToolStripMenuItem1
        '
        Me.CortarToolStripMenuItem1.Image = CType(resources.GetObject("CortarToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.CortarToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CortarToolStripMenuItem1.Name = "CortarToolStripMenuItem1"
        Me.CortarToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CortarToolStripMenuItem1.Size = New System.Drawing.Size(218, 38)
        Me.CortarToolStripMenuItem1.Text = "Cor&tar"
        '
        'CopiarToolStripMenuItem1
        '
        Me.CopiarToolStripMenuItem1.Image = CType(resources.GetObject("CopiarToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.CopiarToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CopiarToolStripMenuItem1.Name = "CopiarToolStripMenuItem1"
        Me.CopiarToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopiarToolStripMenuItem1.Size = New System.Drawing.Size(218, 38)
        Me.CopiarToolStripMenuItem1.Text = "Co&piar"
        '
        'PegarToolStripMenuItem1
        '
        Me.PegarToolStripMenuItem1.Image = CType(resources.GetObject("PegarToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.PegarToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PegarToolStripMenuItem1.Name = "PegarToolStripMenuItem1"
        Me.PegarToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PegarToolStripMenuItem1.Size = New System.Drawing.Size(218, 38)
        Me.PegarToolStripMenuItem1.Text = "Pe&gar"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(215, 6)
        '
        'SeleccionarTodoToolStripMenuItem1
        '
        Me.SeleccionarTodoToolStripMenuItem1.Image = CType(resources.GetObject("SeleccionarTodoToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SeleccionarTodoToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SeleccionarTodoToolStripMenuItem1.Name = "SeleccionarTodoToolStripMenuItem1"
        Me.SeleccionarTodoToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.SeleccionarTodoToolStripMenuItem1.Size = New System.Drawing.Size(218, 38)
        Me.SeleccionarTodoToolStripMenuItem1.Text = "&Seleccionar todo"
        '
        'TabNUEVAS_ACCIONES
        '
        Me.TabNUEVAS_ACCIONES.Controls.Add(Me.Label153)
        Me.TabNUEVAS_ACCIONES.Controls.Add(Me.lbl_NUEVA_ACCION)
        Me.TabNUEVAS_ACCIONES.Controls.Add(Me.lbl_ENTENDERLA_COMO)
        Me.TabNUEVAS_ACCIONES.Controls.Add(Me.cbo_NUEVA_ACCION)
        Me.TabNUEVAS_ACCIONES.Controls.Add(Me.rtxt_NUEVA_ACCION)
        Me.TabNUEVAS_ACCIONES.Controls.Add(Me.txt_VERBO_EN_INFINITIVO)
        Me.TabNUEVAS_ACCIONES.Controls.Add(Me.lbl_VERBO_EN_INFINITIVO)
        Me.TabNUEVAS_ACCIONES.Location = New System.Drawing.Point(4, 25)
        Me.TabNUEVAS_ACCIONES.Name = "TabNUEVAS_ACCIONES"
        Me.TabNUEVAS_ACCIONES.Padding = New System.Windows.Forms.Padding(3)
        Me.TabNUEVAS_ACCIONES.Size = New System.Drawing.Size(1047, 694)
        Me.TabNUEVAS_ACCIONES.TabIndex = 6
        Me.TabNUEVAS_ACCIONES.Text = "Nuevas Acciones"
        Me.TabNUEVAS_ACCIONES.UseVisualStyleBackColor = True
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(-1, 242)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(967, 108)
        Me.Label153.TabIndex = 6
        Me.Label153.Text = "EN LA LISTA TO-DO"
        '
        'lbl_NUEVA_ACCION
        '
        Me.lbl_NUEVA_ACCION.AutoSize = True
        Me.lbl_NUEVA_ACCION.Location = New System.Drawing.Point(275, 13)
        Me.lbl_NUEVA_ACCION.Name = "lbl_NUEVA_ACCION"
        Me.lbl_NUEVA_ACCION.Size = New System.Drawing.Size(75, 13)
        Me.lbl_NUEVA_ACCION.TabIndex = 5
        Me.lbl_NUEVA_ACCION.Text = "Nueva Acción"
        '
        'lbl_ENTENDERLA_COMO
        '
        Me.lbl_ENTENDERLA_COMO.AutoSize = True
        Me.lbl_ENTENDERLA_COMO.Location = New System.Drawing.Point(16, 64)
        Me.lbl_ENTENDERLA_COMO.Name = "lbl_ENTENDERLA_COMO"
        Me.lbl_ENTENDERLA_COMO.Size = New System.Drawing.Size(90, 13)
        Me.lbl_ENTENDERLA_COMO.TabIndex = 4
        Me.lbl_ENTENDERLA_COMO.Text = "Entenderla como:"
        '
        'cbo_NUEVA_ACCION
        '
        Me.cbo_NUEVA_ACCION.FormattingEnabled = True
        Me.cbo_NUEVA_ACCION.Items.AddRange(New Object() {"Coger", "Dejar", "Comer"})
        Me.cbo_NUEVA_ACCION.Location = New System.Drawing.Point(19, 80)
        Me.cbo_NUEVA_ACCION.Name = "cbo_NUEVA_ACCION"
        Me.cbo_NUEVA_ACCION.Size = New System.Drawing.Size(221, 21)
        Me.cbo_NUEVA_ACCION.TabIndex = 3
        '
        'rtxt_NUEVA_ACCION
        '
        Me.rtxt_NUEVA_ACCION.Location = New System.Drawing.Point(278, 31)
        Me.rtxt_NUEVA_ACCION.Name = "rtxt_NUEVA_ACCION"
        Me.rtxt_NUEVA_ACCION.Size = New System.Drawing.Size(349, 70)
        Me.rtxt_NUEVA_ACCION.TabIndex = 2
        Me.rtxt_NUEVA_ACCION.Text = ""
        '
        'txt_VERBO_EN_INFINITIVO
        '
        Me.txt_VERBO_EN_INFINITIVO.Location = New System.Drawing.Point(19, 29)
        Me.txt_VERBO_EN_INFINITIVO.Name = "txt_VERBO_EN_INFINITIVO"
        Me.txt_VERBO_EN_INFINITIVO.Size = New System.Drawing.Size(144, 20)
        Me.txt_VERBO_EN_INFINITIVO.TabIndex = 1
        '
        'lbl_VERBO_EN_INFINITIVO
        '
        Me.lbl_VERBO_EN_INFINITIVO.AutoSize = True
        Me.lbl_VERBO_EN_INFINITIVO.Location = New System.Drawing.Point(16, 13)
        Me.lbl_VERBO_EN_INFINITIVO.Name = "lbl_VERBO_EN_INFINITIVO"
        Me.lbl_VERBO_EN_INFINITIVO.Size = New System.Drawing.Size(94, 13)
        Me.lbl_VERBO_EN_INFINITIVO.TabIndex = 0
        Me.lbl_VERBO_EN_INFINITIVO.Text = "Verbo en infinitivo:"
        '
        'TabSONIDOS
        '
        Me.TabSONIDOS.Location = New System.Drawing.Point(4, 25)
        Me.TabSONIDOS.Name = "TabSONIDOS"
        Me.TabSONIDOS.Size = New System.Drawing.Size(1047, 694)
        Me.TabSONIDOS.TabIndex = 7
        Me.TabSONIDOS.Text = "Sonidos"
        Me.TabSONIDOS.UseVisualStyleBackColor = True
        '
        'JhinformDataSet
        '
        Me.JhinformDataSet.DataSetName = "JhinformDataSet"
        Me.JhinformDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TABLABindingSource
        '
        Me.TABLABindingSource.DataMember = "TABLA"
        Me.TABLABindingSource.DataSource = Me.JhinformDataSet
        '
        'TABLATableAdapter
        '
        Me.TABLATableAdapter.ClearBeforeFill = True
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(992, 750)
        Me.Controls.Add(Me.MenuMain)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuMain
        Me.Name = "Main"
        Me.Text = "SYDEZA"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuMain.ResumeLayout(False)
        Me.MenuMain.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabINICIO.ResumeLayout(False)
        Me.TabINICIO.PerformLayout()
        CType(Me.PictureBox_GRAFICO_INICIO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox_AJUSTES_INICIALES.ResumeLayout(False)
        Me.GroupBox_AJUSTES_INICIALES.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabLOCALIDADES.ResumeLayout(False)
        Me.TabLOCALIDADES.PerformLayout()
        Me.ContextMenuStripLOCALIDADES.ResumeLayout(False)
        Me.ToolStripLOCALIDADES.ResumeLayout(False)
        Me.ToolStripLOCALIDADES.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox_GRAFICO_LOCALIDAD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabOBJETOS.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage_Objetos.ResumeLayout(False)
        Me.TabPage_Objetos.PerformLayout()
        Me.ContextMenuStripCrearNuevoObjeto.ResumeLayout(False)
        Me.ToolStripObjetos.ResumeLayout(False)
        Me.ToolStripObjetos.PerformLayout()
        CType(Me.PictureBox_GRAFICO_OBJETOS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.pic_EN_TODAS_PARTES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_UBICUO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.pic_INTERRUPTOROFF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_INTERRUPTORON, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gROUPBOX.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.pic_CERRADO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_APERTURABLE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_CERRADO_CON_LLAVE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_TRANSPARENTE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_CONTENEDOR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_ENTRABLE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.pic_LUMINOSO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_COGIDO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_PORTABLE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_FIJO_EN_UN_SITIO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_EMPUJABLE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_ESCENARIO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_LLEVABLE_PUESTO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_COMESTIBLE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.pic_LLEVADO_AL_INICIO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_LLAVE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Objetos_Acciones_Instead_I.ResumeLayout(False)
        Me.Objetos_Acciones_Instead_I.PerformLayout()
        Me.Objetos_Acciones_Instead_II.ResumeLayout(False)
        Me.Objetos_Acciones_Instead_II.PerformLayout()
        Me.TabPSIs.ResumeLayout(False)
        Me.TabControlPSIS.ResumeLayout(False)
        Me.TabPagePSI_PROPIEDADES.ResumeLayout(False)
        Me.TabPagePSI_PROPIEDADES.PerformLayout()
        Me.ContextMenuStripPSI.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ToolStripPSIs.ResumeLayout(False)
        Me.ToolStripPSIs.PerformLayout()
        CType(Me.PictureBox_GRAFICO_PSIS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.datagrid_PRERESPUESTAS_ALEATORIAS_PSIs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datagrid_RESPUESTAS_ALEATORIAS_PSIs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.ResumeLayout(False)
        Me.TabPagePSI_RESPUESTAS_A_TOPICOS.PerformLayout()
        CType(Me.pbox_PSI_TOPICOS_Y_RESPUESTAS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datagrid_RESPUESTAS_PSIs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.ResumeLayout(False)
        Me.TabPagePSI_RESPUESTAS_ALEATORIAS.PerformLayout()
        CType(Me.PictureBoxPSIS_RESPUESTAS_ALEATORIAS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.ResumeLayout(False)
        Me.TabPagePSI_RESPUESTAS_PREDEFINIDAS.PerformLayout()
        CType(Me.DataGrid_PSIS_RESPUESTAS_PREDEFINIDAS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPagePSI_INSTEADS.ResumeLayout(False)
        Me.TabPagePSI_INSTEADS.PerformLayout()
        Me.TabMAPA.ResumeLayout(False)
        Me.TabMAPA.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.gbx_TITULO_DEL_MAPA.ResumeLayout(False)
        Me.gbx_TITULO_DEL_MAPA.PerformLayout()
        Me.TabORTOGRAFÍA.ResumeLayout(False)
        Me.TabORTOGRAFÍA.PerformLayout()
        Me.MenuStripOrtografia.ResumeLayout(False)
        Me.MenuStripOrtografia.PerformLayout()
        Me.ContextMenuStripFiltrado.ResumeLayout(False)
        Me.ContextMenuStripOrtografiaOriginal.ResumeLayout(False)
        Me.TabNUEVAS_ACCIONES.ResumeLayout(False)
        Me.TabNUEVAS_ACCIONES.PerformLayout()
        CType(Me.JhinformDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region
End Class
