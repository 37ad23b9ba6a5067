<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sinónimos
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
        Me.btn_SINONIMOS_Volver_Objetos = New System.Windows.Forms.Button
        Me.btn_SINONIMOS_Eliminar_Objetos = New System.Windows.Forms.Button
        Me.btn_SINÓNIMOS_Objetos = New System.Windows.Forms.Button
        Me.lbl_Sinonimos_Objetos = New System.Windows.Forms.Label
        Me.lsb_SINONIMOS_Objetos = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'btn_SINONIMOS_Volver_Objetos
        '
        Me.btn_SINONIMOS_Volver_Objetos.Location = New System.Drawing.Point(247, 273)
        Me.btn_SINONIMOS_Volver_Objetos.Name = "btn_SINONIMOS_Volver_Objetos"
        Me.btn_SINONIMOS_Volver_Objetos.Size = New System.Drawing.Size(75, 23)
        Me.btn_SINONIMOS_Volver_Objetos.TabIndex = 4
        Me.btn_SINONIMOS_Volver_Objetos.Text = "Volver"
        Me.btn_SINONIMOS_Volver_Objetos.UseVisualStyleBackColor = True
        '
        'btn_SINONIMOS_Eliminar_Objetos
        '
        Me.btn_SINONIMOS_Eliminar_Objetos.Location = New System.Drawing.Point(247, 76)
        Me.btn_SINONIMOS_Eliminar_Objetos.Name = "btn_SINONIMOS_Eliminar_Objetos"
        Me.btn_SINONIMOS_Eliminar_Objetos.Size = New System.Drawing.Size(75, 23)
        Me.btn_SINONIMOS_Eliminar_Objetos.TabIndex = 3
        Me.btn_SINONIMOS_Eliminar_Objetos.Text = "Eliminar"
        Me.btn_SINONIMOS_Eliminar_Objetos.UseVisualStyleBackColor = True
        '
        'btn_SINÓNIMOS_Objetos
        '
        Me.btn_SINÓNIMOS_Objetos.Location = New System.Drawing.Point(247, 36)
        Me.btn_SINÓNIMOS_Objetos.Name = "btn_SINÓNIMOS_Objetos"
        Me.btn_SINÓNIMOS_Objetos.Size = New System.Drawing.Size(75, 23)
        Me.btn_SINÓNIMOS_Objetos.TabIndex = 2
        Me.btn_SINÓNIMOS_Objetos.Text = "Añadir"
        Me.btn_SINÓNIMOS_Objetos.UseVisualStyleBackColor = True
        '
        'lbl_Sinonimos_Objetos
        '
        Me.lbl_Sinonimos_Objetos.AutoSize = True
        Me.lbl_Sinonimos_Objetos.Location = New System.Drawing.Point(10, 20)
        Me.lbl_Sinonimos_Objetos.Name = "lbl_Sinonimos_Objetos"
        Me.lbl_Sinonimos_Objetos.Size = New System.Drawing.Size(116, 13)
        Me.lbl_Sinonimos_Objetos.TabIndex = 0
        Me.lbl_Sinonimos_Objetos.Text = "Sinónimos del objeto:"
        '
        'lsb_SINONIMOS_Objetos
        '
        Me.lsb_SINONIMOS_Objetos.FormattingEnabled = True
        Me.lsb_SINONIMOS_Objetos.Location = New System.Drawing.Point(13, 36)
        Me.lsb_SINONIMOS_Objetos.Name = "lsb_SINONIMOS_Objetos"
        Me.lsb_SINONIMOS_Objetos.Size = New System.Drawing.Size(215, 260)
        Me.lsb_SINONIMOS_Objetos.TabIndex = 1
        '
        'Sinónimos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(332, 316)
        Me.Controls.Add(Me.btn_SINONIMOS_Volver_Objetos)
        Me.Controls.Add(Me.btn_SINONIMOS_Eliminar_Objetos)
        Me.Controls.Add(Me.btn_SINÓNIMOS_Objetos)
        Me.Controls.Add(Me.lbl_Sinonimos_Objetos)
        Me.Controls.Add(Me.lsb_SINONIMOS_Objetos)
        Me.Name = "Sinónimos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sinónimos Objetos."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_SINONIMOS_Volver_Objetos As System.Windows.Forms.Button
    Friend WithEvents btn_SINONIMOS_Eliminar_Objetos As System.Windows.Forms.Button
    Friend WithEvents btn_SINÓNIMOS_Objetos As System.Windows.Forms.Button
    Friend WithEvents lbl_Sinonimos_Objetos As System.Windows.Forms.Label
    Friend WithEvents lsb_SINONIMOS_Objetos As System.Windows.Forms.ListBox
End Class
