<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Respuestas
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
        Me.rtb_TEXTO_RESPUESTA = New System.Windows.Forms.RichTextBox()
        Me.ContextMenuStripRESPUESTAS = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CortarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopiarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PegarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SeleccionarTodoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_ACEPTAR = New System.Windows.Forms.Button()
        Me.btn_CANCELAR = New System.Windows.Forms.Button()
        Me.MenuStripRESPUESTAS = New System.Windows.Forms.MenuStrip()
        Me.EditarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeshacerToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CortarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopiarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PegarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SeleccionarTodoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStripRESPUESTAS.SuspendLayout()
        Me.MenuStripRESPUESTAS.SuspendLayout()
        Me.SuspendLayout()
        '
        'rtb_TEXTO_RESPUESTA
        '
        Me.rtb_TEXTO_RESPUESTA.ContextMenuStrip = Me.ContextMenuStripRESPUESTAS
        Me.rtb_TEXTO_RESPUESTA.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb_TEXTO_RESPUESTA.Location = New System.Drawing.Point(12, 28)
        Me.rtb_TEXTO_RESPUESTA.Name = "rtb_TEXTO_RESPUESTA"
        Me.rtb_TEXTO_RESPUESTA.Size = New System.Drawing.Size(519, 389)
        Me.rtb_TEXTO_RESPUESTA.TabIndex = 0
        Me.rtb_TEXTO_RESPUESTA.Text = ""
        '
        'ContextMenuStripRESPUESTAS
        '
        Me.ContextMenuStripRESPUESTAS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripSeparator1, Me.CortarToolStripMenuItem1, Me.CopiarToolStripMenuItem1, Me.PegarToolStripMenuItem1, Me.ToolStripMenuItem2, Me.SeleccionarTodoToolStripMenuItem1})
        Me.ContextMenuStripRESPUESTAS.Name = "ContextMenuStrip1"
        Me.ContextMenuStripRESPUESTAS.Size = New System.Drawing.Size(203, 148)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(202, 22)
        Me.ToolStripMenuItem3.Text = "Deshacer"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(199, 6)
        '
        'CortarToolStripMenuItem1
        '
        Me.CortarToolStripMenuItem1.Name = "CortarToolStripMenuItem1"
        Me.CortarToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CortarToolStripMenuItem1.Size = New System.Drawing.Size(202, 22)
        Me.CortarToolStripMenuItem1.Text = "Cor&tar"
        '
        'CopiarToolStripMenuItem1
        '
        Me.CopiarToolStripMenuItem1.Name = "CopiarToolStripMenuItem1"
        Me.CopiarToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopiarToolStripMenuItem1.Size = New System.Drawing.Size(202, 22)
        Me.CopiarToolStripMenuItem1.Text = "Co&piar"
        '
        'PegarToolStripMenuItem1
        '
        Me.PegarToolStripMenuItem1.Name = "PegarToolStripMenuItem1"
        Me.PegarToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PegarToolStripMenuItem1.Size = New System.Drawing.Size(202, 22)
        Me.PegarToolStripMenuItem1.Text = "Pe&gar"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(199, 6)
        '
        'SeleccionarTodoToolStripMenuItem1
        '
        Me.SeleccionarTodoToolStripMenuItem1.Name = "SeleccionarTodoToolStripMenuItem1"
        Me.SeleccionarTodoToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.SeleccionarTodoToolStripMenuItem1.Size = New System.Drawing.Size(202, 22)
        Me.SeleccionarTodoToolStripMenuItem1.Text = "&Seleccionar todo"
        '
        'btn_ACEPTAR
        '
        Me.btn_ACEPTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ACEPTAR.Location = New System.Drawing.Point(444, 423)
        Me.btn_ACEPTAR.Name = "btn_ACEPTAR"
        Me.btn_ACEPTAR.Size = New System.Drawing.Size(87, 28)
        Me.btn_ACEPTAR.TabIndex = 1
        Me.btn_ACEPTAR.Text = "Aceptar"
        Me.btn_ACEPTAR.UseVisualStyleBackColor = True
        '
        'btn_CANCELAR
        '
        Me.btn_CANCELAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_CANCELAR.Location = New System.Drawing.Point(351, 423)
        Me.btn_CANCELAR.Name = "btn_CANCELAR"
        Me.btn_CANCELAR.Size = New System.Drawing.Size(87, 28)
        Me.btn_CANCELAR.TabIndex = 2
        Me.btn_CANCELAR.Text = "Cancelar"
        Me.btn_CANCELAR.UseVisualStyleBackColor = True
        '
        'MenuStripRESPUESTAS
        '
        Me.MenuStripRESPUESTAS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditarToolStripMenuItem})
        Me.MenuStripRESPUESTAS.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripRESPUESTAS.Name = "MenuStripRESPUESTAS"
        Me.MenuStripRESPUESTAS.Size = New System.Drawing.Size(543, 24)
        Me.MenuStripRESPUESTAS.TabIndex = 7
        Me.MenuStripRESPUESTAS.Text = "MenuStrip1"
        '
        'EditarToolStripMenuItem
        '
        Me.EditarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeshacerToolStripMenuItem4, Me.ToolStripSeparator2, Me.CortarToolStripMenuItem, Me.CopiarToolStripMenuItem, Me.PegarToolStripMenuItem, Me.ToolStripMenuItem1, Me.SeleccionarTodoToolStripMenuItem})
        Me.EditarToolStripMenuItem.Name = "EditarToolStripMenuItem"
        Me.EditarToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.EditarToolStripMenuItem.Text = "&Editar"
        '
        'DeshacerToolStripMenuItem4
        '
        Me.DeshacerToolStripMenuItem4.Name = "DeshacerToolStripMenuItem4"
        Me.DeshacerToolStripMenuItem4.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.DeshacerToolStripMenuItem4.Size = New System.Drawing.Size(202, 22)
        Me.DeshacerToolStripMenuItem4.Text = "Deshacer"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(199, 6)
        '
        'CortarToolStripMenuItem
        '
        Me.CortarToolStripMenuItem.Name = "CortarToolStripMenuItem"
        Me.CortarToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CortarToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.CortarToolStripMenuItem.Text = "Cor&tar"
        '
        'CopiarToolStripMenuItem
        '
        Me.CopiarToolStripMenuItem.Name = "CopiarToolStripMenuItem"
        Me.CopiarToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopiarToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.CopiarToolStripMenuItem.Text = "&Copiar"
        '
        'PegarToolStripMenuItem
        '
        Me.PegarToolStripMenuItem.Name = "PegarToolStripMenuItem"
        Me.PegarToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PegarToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.PegarToolStripMenuItem.Text = "Pe&gar"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(199, 6)
        '
        'SeleccionarTodoToolStripMenuItem
        '
        Me.SeleccionarTodoToolStripMenuItem.Name = "SeleccionarTodoToolStripMenuItem"
        Me.SeleccionarTodoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.SeleccionarTodoToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.SeleccionarTodoToolStripMenuItem.Text = "&Seleccionar todo"
        '
        'Respuestas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(543, 458)
        Me.Controls.Add(Me.MenuStripRESPUESTAS)
        Me.Controls.Add(Me.btn_CANCELAR)
        Me.Controls.Add(Me.btn_ACEPTAR)
        Me.Controls.Add(Me.rtb_TEXTO_RESPUESTA)
        Me.Name = "Respuestas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INTRODUCIR TEXTO:"
        Me.ContextMenuStripRESPUESTAS.ResumeLayout(False)
        Me.MenuStripRESPUESTAS.ResumeLayout(False)
        Me.MenuStripRESPUESTAS.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rtb_TEXTO_RESPUESTA As System.Windows.Forms.RichTextBox
    Friend WithEvents btn_ACEPTAR As System.Windows.Forms.Button
    Friend WithEvents btn_CANCELAR As System.Windows.Forms.Button
    Friend WithEvents MenuStripRESPUESTAS As System.Windows.Forms.MenuStrip
    Friend WithEvents EditarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeshacerToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CortarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopiarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PegarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SeleccionarTodoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStripRESPUESTAS As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CortarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopiarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PegarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SeleccionarTodoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
