<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PSI_TopicosTabulados
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PSI_TopicosTabulados))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.lsb_PSIS_TOPICO = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lsb_PSIS_RESPUESTA = New System.Windows.Forms.ListBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_NOMBRE_PSI_TOPICOS_TABULADOS = New System.Windows.Forms.Label()
        Me.pbox_PSI_TOPICOS_Y_RESPUESTAS = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.pbox_PSI_TOPICOS_Y_RESPUESTAS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(894, 23)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'lsb_PSIS_TOPICO
        '
        Me.lsb_PSIS_TOPICO.FormattingEnabled = True
        Me.lsb_PSIS_TOPICO.Location = New System.Drawing.Point(4, 85)
        Me.lsb_PSIS_TOPICO.Name = "lsb_PSIS_TOPICO"
        Me.lsb_PSIS_TOPICO.Size = New System.Drawing.Size(189, 459)
        Me.lsb_PSIS_TOPICO.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(819, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Añadir"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lsb_PSIS_RESPUESTA
        '
        Me.lsb_PSIS_RESPUESTA.FormattingEnabled = True
        Me.lsb_PSIS_RESPUESTA.Location = New System.Drawing.Point(199, 85)
        Me.lsb_PSIS_RESPUESTA.Name = "lsb_PSIS_RESPUESTA"
        Me.lsb_PSIS_RESPUESTA.Size = New System.Drawing.Size(695, 459)
        Me.lsb_PSIS_RESPUESTA.TabIndex = 4
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(819, 563)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Cerrar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(1, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "PSI:"
        '
        'lbl_NOMBRE_PSI_TOPICOS_TABULADOS
        '
        Me.lbl_NOMBRE_PSI_TOPICOS_TABULADOS.AutoSize = True
        Me.lbl_NOMBRE_PSI_TOPICOS_TABULADOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_NOMBRE_PSI_TOPICOS_TABULADOS.Location = New System.Drawing.Point(38, 54)
        Me.lbl_NOMBRE_PSI_TOPICOS_TABULADOS.Name = "lbl_NOMBRE_PSI_TOPICOS_TABULADOS"
        Me.lbl_NOMBRE_PSI_TOPICOS_TABULADOS.Size = New System.Drawing.Size(95, 16)
        Me.lbl_NOMBRE_PSI_TOPICOS_TABULADOS.TabIndex = 12
        Me.lbl_NOMBRE_PSI_TOPICOS_TABULADOS.Text = "Nombre_PSI"
        '
        'pbox_PSI_TOPICOS_Y_RESPUESTAS
        '
        Me.pbox_PSI_TOPICOS_Y_RESPUESTAS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbox_PSI_TOPICOS_Y_RESPUESTAS.Location = New System.Drawing.Point(729, 24)
        Me.pbox_PSI_TOPICOS_Y_RESPUESTAS.Name = "pbox_PSI_TOPICOS_Y_RESPUESTAS"
        Me.pbox_PSI_TOPICOS_Y_RESPUESTAS.Size = New System.Drawing.Size(71, 50)
        Me.pbox_PSI_TOPICOS_Y_RESPUESTAS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbox_PSI_TOPICOS_Y_RESPUESTAS.TabIndex = 15
        Me.pbox_PSI_TOPICOS_Y_RESPUESTAS.TabStop = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(819, 51)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "Eliminar"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PSI_TopicosTabulados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(894, 590)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.lbl_NOMBRE_PSI_TOPICOS_TABULADOS)
        Me.Controls.Add(Me.pbox_PSI_TOPICOS_Y_RESPUESTAS)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.lsb_PSIS_RESPUESTA)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.lsb_PSIS_TOPICO)
        Me.Name = "PSI_TopicosTabulados"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PSI - TOPICOS TABULADOS"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.pbox_PSI_TOPICOS_Y_RESPUESTAS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents lsb_PSIS_TOPICO As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lsb_PSIS_RESPUESTA As System.Windows.Forms.ListBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_NOMBRE_PSI_TOPICOS_TABULADOS As System.Windows.Forms.Label
    Friend WithEvents pbox_PSI_TOPICOS_Y_RESPUESTAS As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
