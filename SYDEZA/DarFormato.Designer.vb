<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DarFormato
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DarFormato))
        Me.rtxt_CON_FORMATO = New System.Windows.Forms.RichTextBox()
        Me.ContextMenuStripConFormato = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NegritaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItálicaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NormalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BorrarTextoConFormatoRTF = New System.Windows.Forms.ToolStripMenuItem()
        Me.BorrarTextoFormatoINFORMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SeleccionYCopiarTextoFormatoRTFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PegarEnTextoFormatoRTFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CerrarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.rtxt_CON_FORMATO_INFORM = New System.Windows.Forms.RichTextBox()
        Me.ContextMenuStripConFormatoInform = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SeleccionarCopiarYCerrarTextoFormatoINFORMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeleccionYCopiaFormatoRTF = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonPegarEnTextoConFormatoRTF = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonSeleccionarCopiarYCerrarFormatoInform = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonCerrar = New System.Windows.Forms.ToolStripButton()
        Me.rtxt_TEMPORAL = New System.Windows.Forms.RichTextBox()
        Me.lbl_TEXTO_CON_FORMATO_RTF = New System.Windows.Forms.Label()
        Me.lbl_TEXTO_CON_FORMATO_INFORM = New System.Windows.Forms.Label()
        Me.ContextMenuStripConFormato.SuspendLayout()
        Me.ContextMenuStripConFormatoInform.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'rtxt_CON_FORMATO
        '
        Me.rtxt_CON_FORMATO.ContextMenuStrip = Me.ContextMenuStripConFormato
        Me.rtxt_CON_FORMATO.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxt_CON_FORMATO.Location = New System.Drawing.Point(12, 45)
        Me.rtxt_CON_FORMATO.Name = "rtxt_CON_FORMATO"
        Me.rtxt_CON_FORMATO.Size = New System.Drawing.Size(384, 440)
        Me.rtxt_CON_FORMATO.TabIndex = 0
        Me.rtxt_CON_FORMATO.Text = ""
        '
        'ContextMenuStripConFormato
        '
        Me.ContextMenuStripConFormato.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NegritaToolStripMenuItem, Me.ItálicaToolStripMenuItem, Me.NormalToolStripMenuItem, Me.ToolStripMenuItem1, Me.BorrarTextoConFormatoRTF, Me.BorrarTextoFormatoINFORMToolStripMenuItem, Me.ToolStripMenuItem2, Me.SeleccionYCopiarTextoFormatoRTFToolStripMenuItem, Me.PegarEnTextoFormatoRTFToolStripMenuItem, Me.ToolStripMenuItem3, Me.CerrarToolStripMenuItem})
        Me.ContextMenuStripConFormato.Name = "ContextMenuStripConFormato"
        Me.ContextMenuStripConFormato.Size = New System.Drawing.Size(295, 348)
        '
        'NegritaToolStripMenuItem
        '
        Me.NegritaToolStripMenuItem.Image = CType(resources.GetObject("NegritaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NegritaToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NegritaToolStripMenuItem.Name = "NegritaToolStripMenuItem"
        Me.NegritaToolStripMenuItem.Size = New System.Drawing.Size(294, 38)
        Me.NegritaToolStripMenuItem.Text = "&Negrita"
        '
        'ItálicaToolStripMenuItem
        '
        Me.ItálicaToolStripMenuItem.Image = CType(resources.GetObject("ItálicaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ItálicaToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ItálicaToolStripMenuItem.Name = "ItálicaToolStripMenuItem"
        Me.ItálicaToolStripMenuItem.Size = New System.Drawing.Size(294, 38)
        Me.ItálicaToolStripMenuItem.Text = "&Itálica"
        '
        'NormalToolStripMenuItem
        '
        Me.NormalToolStripMenuItem.Image = CType(resources.GetObject("NormalToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NormalToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NormalToolStripMenuItem.Name = "NormalToolStripMenuItem"
        Me.NormalToolStripMenuItem.Size = New System.Drawing.Size(294, 38)
        Me.NormalToolStripMenuItem.Text = "&No&rmal"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(291, 6)
        '
        'BorrarTextoConFormatoRTF
        '
        Me.BorrarTextoConFormatoRTF.Image = CType(resources.GetObject("BorrarTextoConFormatoRTF.Image"), System.Drawing.Image)
        Me.BorrarTextoConFormatoRTF.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BorrarTextoConFormatoRTF.Name = "BorrarTextoConFormatoRTF"
        Me.BorrarTextoConFormatoRTF.Size = New System.Drawing.Size(294, 38)
        Me.BorrarTextoConFormatoRTF.Text = "Borrar Texto Formato RTF"
        '
        'BorrarTextoFormatoINFORMToolStripMenuItem
        '
        Me.BorrarTextoFormatoINFORMToolStripMenuItem.Image = CType(resources.GetObject("BorrarTextoFormatoINFORMToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BorrarTextoFormatoINFORMToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BorrarTextoFormatoINFORMToolStripMenuItem.Name = "BorrarTextoFormatoINFORMToolStripMenuItem"
        Me.BorrarTextoFormatoINFORMToolStripMenuItem.Size = New System.Drawing.Size(294, 38)
        Me.BorrarTextoFormatoINFORMToolStripMenuItem.Text = "Borrar Texto Formato INFORM"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(291, 6)
        '
        'SeleccionYCopiarTextoFormatoRTFToolStripMenuItem
        '
        Me.SeleccionYCopiarTextoFormatoRTFToolStripMenuItem.Name = "SeleccionYCopiarTextoFormatoRTFToolStripMenuItem"
        Me.SeleccionYCopiarTextoFormatoRTFToolStripMenuItem.Size = New System.Drawing.Size(294, 38)
        Me.SeleccionYCopiarTextoFormatoRTFToolStripMenuItem.Text = "Seleccionar y Copiar Texto Formato RTF"
        '
        'PegarEnTextoFormatoRTFToolStripMenuItem
        '
        Me.PegarEnTextoFormatoRTFToolStripMenuItem.Name = "PegarEnTextoFormatoRTFToolStripMenuItem"
        Me.PegarEnTextoFormatoRTFToolStripMenuItem.Size = New System.Drawing.Size(294, 38)
        Me.PegarEnTextoFormatoRTFToolStripMenuItem.Text = "Pegar en Texto Formato RTF"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(291, 6)
        '
        'CerrarToolStripMenuItem
        '
        Me.CerrarToolStripMenuItem.Name = "CerrarToolStripMenuItem"
        Me.CerrarToolStripMenuItem.Size = New System.Drawing.Size(294, 38)
        Me.CerrarToolStripMenuItem.Text = "&Cerrar"
        '
        'rtxt_CON_FORMATO_INFORM
        '
        Me.rtxt_CON_FORMATO_INFORM.ContextMenuStrip = Me.ContextMenuStripConFormatoInform
        Me.rtxt_CON_FORMATO_INFORM.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxt_CON_FORMATO_INFORM.Location = New System.Drawing.Point(411, 45)
        Me.rtxt_CON_FORMATO_INFORM.Name = "rtxt_CON_FORMATO_INFORM"
        Me.rtxt_CON_FORMATO_INFORM.Size = New System.Drawing.Size(384, 440)
        Me.rtxt_CON_FORMATO_INFORM.TabIndex = 1
        Me.rtxt_CON_FORMATO_INFORM.Text = ""
        '
        'ContextMenuStripConFormatoInform
        '
        Me.ContextMenuStripConFormatoInform.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SeleccionarCopiarYCerrarTextoFormatoINFORMToolStripMenuItem})
        Me.ContextMenuStripConFormatoInform.Name = "ContextMenuStripConFormatoInform"
        Me.ContextMenuStripConFormatoInform.Size = New System.Drawing.Size(354, 64)
        '
        'SeleccionarCopiarYCerrarTextoFormatoINFORMToolStripMenuItem
        '
        Me.SeleccionarCopiarYCerrarTextoFormatoINFORMToolStripMenuItem.Image = CType(resources.GetObject("SeleccionarCopiarYCerrarTextoFormatoINFORMToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SeleccionarCopiarYCerrarTextoFormatoINFORMToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SeleccionarCopiarYCerrarTextoFormatoINFORMToolStripMenuItem.Name = "SeleccionarCopiarYCerrarTextoFormatoINFORMToolStripMenuItem"
        Me.SeleccionarCopiarYCerrarTextoFormatoINFORMToolStripMenuItem.Size = New System.Drawing.Size(353, 38)
        Me.SeleccionarCopiarYCerrarTextoFormatoINFORMToolStripMenuItem.Text = "Seleccionar, Copiar y Cerrar Texto Formato INFORM"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 491)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(109, 32)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "&Cancelar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator1, Me.ToolStripButton4, Me.ToolStripSeparator2, Me.ToolStripSeleccionYCopiaFormatoRTF, Me.ToolStripButtonPegarEnTextoConFormatoRTF, Me.ToolStripSeparator3, Me.ToolStripButtonSeleccionarCopiarYCerrarFormatoInform, Me.ToolStripSeparator4, Me.ToolStripButtonCerrar})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(795, 25)
        Me.ToolStrip.TabIndex = 3
        Me.ToolStrip.Text = "ToolStripBorrarTextoFormatoRTF"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButtonNegrita"
        Me.ToolStripButton1.ToolTipText = "Negrita"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "ToolStripButtonItálica"
        Me.ToolStripButton2.ToolTipText = "Itálica"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "ToolStripButtonNormal"
        Me.ToolStripButton3.ToolTipText = "Normal"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "ToolStripBorrarTextoFormatoRTF"
        Me.ToolStripButton4.ToolTipText = "Borrar Texto con formato RTF"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeleccionYCopiaFormatoRTF
        '
        Me.ToolStripSeleccionYCopiaFormatoRTF.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSeleccionYCopiaFormatoRTF.Image = CType(resources.GetObject("ToolStripSeleccionYCopiaFormatoRTF.Image"), System.Drawing.Image)
        Me.ToolStripSeleccionYCopiaFormatoRTF.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSeleccionYCopiaFormatoRTF.Name = "ToolStripSeleccionYCopiaFormatoRTF"
        Me.ToolStripSeleccionYCopiaFormatoRTF.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripSeleccionYCopiaFormatoRTF.Text = "Seleccionar y Copiar Texto con formato RTF"
        '
        'ToolStripButtonPegarEnTextoConFormatoRTF
        '
        Me.ToolStripButtonPegarEnTextoConFormatoRTF.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonPegarEnTextoConFormatoRTF.Image = CType(resources.GetObject("ToolStripButtonPegarEnTextoConFormatoRTF.Image"), System.Drawing.Image)
        Me.ToolStripButtonPegarEnTextoConFormatoRTF.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonPegarEnTextoConFormatoRTF.Name = "ToolStripButtonPegarEnTextoConFormatoRTF"
        Me.ToolStripButtonPegarEnTextoConFormatoRTF.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonPegarEnTextoConFormatoRTF.Text = "Pegar en texto con formato RTF"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonSeleccionarCopiarYCerrarFormatoInform
        '
        Me.ToolStripButtonSeleccionarCopiarYCerrarFormatoInform.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonSeleccionarCopiarYCerrarFormatoInform.Image = CType(resources.GetObject("ToolStripButtonSeleccionarCopiarYCerrarFormatoInform.Image"), System.Drawing.Image)
        Me.ToolStripButtonSeleccionarCopiarYCerrarFormatoInform.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSeleccionarCopiarYCerrarFormatoInform.Name = "ToolStripButtonSeleccionarCopiarYCerrarFormatoInform"
        Me.ToolStripButtonSeleccionarCopiarYCerrarFormatoInform.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonSeleccionarCopiarYCerrarFormatoInform.Text = "Seleccionar, copiar y cerrar texto formato INFORM"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonCerrar
        '
        Me.ToolStripButtonCerrar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonCerrar.Image = CType(resources.GetObject("ToolStripButtonCerrar.Image"), System.Drawing.Image)
        Me.ToolStripButtonCerrar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonCerrar.Name = "ToolStripButtonCerrar"
        Me.ToolStripButtonCerrar.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonCerrar.Text = "Cerrar"
        '
        'rtxt_TEMPORAL
        '
        Me.rtxt_TEMPORAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxt_TEMPORAL.Location = New System.Drawing.Point(12, 322)
        Me.rtxt_TEMPORAL.Name = "rtxt_TEMPORAL"
        Me.rtxt_TEMPORAL.Size = New System.Drawing.Size(783, 163)
        Me.rtxt_TEMPORAL.TabIndex = 4
        Me.rtxt_TEMPORAL.Text = ""
        Me.rtxt_TEMPORAL.Visible = False
        '
        'lbl_TEXTO_CON_FORMATO_RTF
        '
        Me.lbl_TEXTO_CON_FORMATO_RTF.AutoSize = True
        Me.lbl_TEXTO_CON_FORMATO_RTF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_TEXTO_CON_FORMATO_RTF.Location = New System.Drawing.Point(12, 29)
        Me.lbl_TEXTO_CON_FORMATO_RTF.Name = "lbl_TEXTO_CON_FORMATO_RTF"
        Me.lbl_TEXTO_CON_FORMATO_RTF.Size = New System.Drawing.Size(142, 13)
        Me.lbl_TEXTO_CON_FORMATO_RTF.TabIndex = 6
        Me.lbl_TEXTO_CON_FORMATO_RTF.Text = "Texto con formato RTF:"
        '
        'lbl_TEXTO_CON_FORMATO_INFORM
        '
        Me.lbl_TEXTO_CON_FORMATO_INFORM.AutoSize = True
        Me.lbl_TEXTO_CON_FORMATO_INFORM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_TEXTO_CON_FORMATO_INFORM.Location = New System.Drawing.Point(408, 29)
        Me.lbl_TEXTO_CON_FORMATO_INFORM.Name = "lbl_TEXTO_CON_FORMATO_INFORM"
        Me.lbl_TEXTO_CON_FORMATO_INFORM.Size = New System.Drawing.Size(166, 13)
        Me.lbl_TEXTO_CON_FORMATO_INFORM.TabIndex = 7
        Me.lbl_TEXTO_CON_FORMATO_INFORM.Text = "Texto con formato INFORM:"
        '
        'DarFormato
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(795, 526)
        Me.Controls.Add(Me.lbl_TEXTO_CON_FORMATO_INFORM)
        Me.Controls.Add(Me.rtxt_TEMPORAL)
        Me.Controls.Add(Me.lbl_TEXTO_CON_FORMATO_RTF)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.rtxt_CON_FORMATO_INFORM)
        Me.Controls.Add(Me.rtxt_CON_FORMATO)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DarFormato"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dar Formato"
        Me.ContextMenuStripConFormato.ResumeLayout(False)
        Me.ContextMenuStripConFormatoInform.ResumeLayout(False)
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rtxt_CON_FORMATO As System.Windows.Forms.RichTextBox
    Friend WithEvents rtxt_CON_FORMATO_INFORM As System.Windows.Forms.RichTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents rtxt_TEMPORAL As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenuStripConFormato As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NegritaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItálicaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NormalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BorrarTextoConFormatoRTF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents lbl_TEXTO_CON_FORMATO_RTF As System.Windows.Forms.Label
    Friend WithEvents lbl_TEXTO_CON_FORMATO_INFORM As System.Windows.Forms.Label
    Friend WithEvents BorrarTextoFormatoINFORMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SeleccionYCopiarTextoFormatoRTFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PegarEnTextoFormatoRTFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CerrarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeleccionYCopiaFormatoRTF As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonPegarEnTextoConFormatoRTF As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonSeleccionarCopiarYCerrarFormatoInform As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonCerrar As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenuStripConFormatoInform As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SeleccionarCopiarYCerrarTextoFormatoINFORMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
