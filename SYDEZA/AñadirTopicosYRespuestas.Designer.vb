<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AñadirTopicosYRespuestas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AñadirTopicosYRespuestas))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.rtxt_TOPICO = New System.Windows.Forms.RichTextBox()
        Me.rtxt_PSI_AÑADIRTOPICOS_Y_RESPUESTAS_RESPUESTA = New System.Windows.Forms.RichTextBox()
        Me.lsb_SINONIMO_DEL_TOPICO = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_NOMBRE_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS = New System.Windows.Forms.Label()
        Me.pbox_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS = New System.Windows.Forms.PictureBox()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.pbox_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(697, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'rtxt_TOPICO
        '
        Me.rtxt_TOPICO.Location = New System.Drawing.Point(12, 75)
        Me.rtxt_TOPICO.Multiline = False
        Me.rtxt_TOPICO.Name = "rtxt_TOPICO"
        Me.rtxt_TOPICO.Size = New System.Drawing.Size(350, 23)
        Me.rtxt_TOPICO.TabIndex = 0
        Me.rtxt_TOPICO.Text = ""
        '
        'rtxt_PSI_AÑADIRTOPICOS_Y_RESPUESTAS_RESPUESTA
        '
        Me.rtxt_PSI_AÑADIRTOPICOS_Y_RESPUESTAS_RESPUESTA.Location = New System.Drawing.Point(12, 116)
        Me.rtxt_PSI_AÑADIRTOPICOS_Y_RESPUESTAS_RESPUESTA.Name = "rtxt_PSI_AÑADIRTOPICOS_Y_RESPUESTAS_RESPUESTA"
        Me.rtxt_PSI_AÑADIRTOPICOS_Y_RESPUESTAS_RESPUESTA.Size = New System.Drawing.Size(350, 251)
        Me.rtxt_PSI_AÑADIRTOPICOS_Y_RESPUESTAS_RESPUESTA.TabIndex = 1
        Me.rtxt_PSI_AÑADIRTOPICOS_Y_RESPUESTAS_RESPUESTA.Text = ""
        '
        'lsb_SINONIMO_DEL_TOPICO
        '
        Me.lsb_SINONIMO_DEL_TOPICO.FormattingEnabled = True
        Me.lsb_SINONIMO_DEL_TOPICO.Location = New System.Drawing.Point(379, 77)
        Me.lsb_SINONIMO_DEL_TOPICO.Name = "lsb_SINONIMO_DEL_TOPICO"
        Me.lsb_SINONIMO_DEL_TOPICO.Size = New System.Drawing.Size(161, 290)
        Me.lsb_SINONIMO_DEL_TOPICO.TabIndex = 3
        Me.lsb_SINONIMO_DEL_TOPICO.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(560, 344)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(123, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.TabStop = False
        Me.Button1.Text = "Cancelar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(560, 315)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(123, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Aceptar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(376, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Sinónimo del Tópico:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Tópico:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 101)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Respuesta:"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(560, 129)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(123, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.TabStop = False
        Me.Button3.Text = "Añadir Sinónimo"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(560, 158)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(123, 23)
        Me.Button4.TabIndex = 7
        Me.Button4.TabStop = False
        Me.Button4.Text = "Eliminar Sinónimo"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "PSI:"
        '
        'lbl_NOMBRE_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS
        '
        Me.lbl_NOMBRE_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS.AutoSize = True
        Me.lbl_NOMBRE_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_NOMBRE_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS.Location = New System.Drawing.Point(49, 33)
        Me.lbl_NOMBRE_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS.Name = "lbl_NOMBRE_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS"
        Me.lbl_NOMBRE_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS.Size = New System.Drawing.Size(95, 16)
        Me.lbl_NOMBRE_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS.TabIndex = 13
        Me.lbl_NOMBRE_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS.Text = "Nombre_PSI"
        '
        'pbox_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS
        '
        Me.pbox_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbox_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS.Location = New System.Drawing.Point(560, 28)
        Me.pbox_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS.Name = "pbox_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS"
        Me.pbox_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS.Size = New System.Drawing.Size(123, 82)
        Me.pbox_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbox_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS.TabIndex = 14
        Me.pbox_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS.TabStop = False
        '
        'AñadirTopicosYRespuestas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(697, 398)
        Me.Controls.Add(Me.pbox_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS)
        Me.Controls.Add(Me.lbl_NOMBRE_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lsb_SINONIMO_DEL_TOPICO)
        Me.Controls.Add(Me.rtxt_PSI_AÑADIRTOPICOS_Y_RESPUESTAS_RESPUESTA)
        Me.Controls.Add(Me.rtxt_TOPICO)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "AñadirTopicosYRespuestas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AÑADIR TOPICOS Y RESPUESTAS"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.pbox_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents rtxt_TOPICO As System.Windows.Forms.RichTextBox
    Friend WithEvents rtxt_PSI_AÑADIRTOPICOS_Y_RESPUESTAS_RESPUESTA As System.Windows.Forms.RichTextBox
    Friend WithEvents lsb_SINONIMO_DEL_TOPICO As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_NOMBRE_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS As System.Windows.Forms.Label
    Friend WithEvents pbox_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS As System.Windows.Forms.PictureBox
End Class
