<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Librerias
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
        Me.btn_LIBRERIAS_Volver = New System.Windows.Forms.Button
        Me.btn_LIBRERIAS_Eliminar = New System.Windows.Forms.Button
        Me.btn_LIBRERIAS_Añadir = New System.Windows.Forms.Button
        Me.lbl_LIBRERIAS = New System.Windows.Forms.Label
        Me.CheckedListBox_LIBRERIAS = New System.Windows.Forms.CheckedListBox
        Me.SuspendLayout()
        '
        'btn_LIBRERIAS_Volver
        '
        Me.btn_LIBRERIAS_Volver.Location = New System.Drawing.Point(397, 273)
        Me.btn_LIBRERIAS_Volver.Name = "btn_LIBRERIAS_Volver"
        Me.btn_LIBRERIAS_Volver.Size = New System.Drawing.Size(75, 23)
        Me.btn_LIBRERIAS_Volver.TabIndex = 4
        Me.btn_LIBRERIAS_Volver.Text = "Volver"
        Me.btn_LIBRERIAS_Volver.UseVisualStyleBackColor = True
        '
        'btn_LIBRERIAS_Eliminar
        '
        Me.btn_LIBRERIAS_Eliminar.Location = New System.Drawing.Point(397, 76)
        Me.btn_LIBRERIAS_Eliminar.Name = "btn_LIBRERIAS_Eliminar"
        Me.btn_LIBRERIAS_Eliminar.Size = New System.Drawing.Size(75, 23)
        Me.btn_LIBRERIAS_Eliminar.TabIndex = 3
        Me.btn_LIBRERIAS_Eliminar.Text = "Eliminar"
        Me.btn_LIBRERIAS_Eliminar.UseVisualStyleBackColor = True
        '
        'btn_LIBRERIAS_Añadir
        '
        Me.btn_LIBRERIAS_Añadir.Location = New System.Drawing.Point(397, 36)
        Me.btn_LIBRERIAS_Añadir.Name = "btn_LIBRERIAS_Añadir"
        Me.btn_LIBRERIAS_Añadir.Size = New System.Drawing.Size(75, 23)
        Me.btn_LIBRERIAS_Añadir.TabIndex = 2
        Me.btn_LIBRERIAS_Añadir.Text = "Añadir"
        Me.btn_LIBRERIAS_Añadir.UseVisualStyleBackColor = True
        '
        'lbl_LIBRERIAS
        '
        Me.lbl_LIBRERIAS.AutoSize = True
        Me.lbl_LIBRERIAS.Location = New System.Drawing.Point(10, 20)
        Me.lbl_LIBRERIAS.Name = "lbl_LIBRERIAS"
        Me.lbl_LIBRERIAS.Size = New System.Drawing.Size(120, 13)
        Me.lbl_LIBRERIAS.TabIndex = 0
        Me.lbl_LIBRERIAS.Text = "Librerías de la aventura:"
        '
        'CheckedListBox_LIBRERIAS
        '
        Me.CheckedListBox_LIBRERIAS.FormattingEnabled = True
        Me.CheckedListBox_LIBRERIAS.Location = New System.Drawing.Point(13, 36)
        Me.CheckedListBox_LIBRERIAS.Name = "CheckedListBox_LIBRERIAS"
        Me.CheckedListBox_LIBRERIAS.Size = New System.Drawing.Size(365, 260)
        Me.CheckedListBox_LIBRERIAS.TabIndex = 1
        '
        'Librerias
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 316)
        Me.Controls.Add(Me.btn_LIBRERIAS_Volver)
        Me.Controls.Add(Me.btn_LIBRERIAS_Eliminar)
        Me.Controls.Add(Me.btn_LIBRERIAS_Añadir)
        Me.Controls.Add(Me.lbl_LIBRERIAS)
        Me.Controls.Add(Me.CheckedListBox_LIBRERIAS)
        Me.Name = "Librerias"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Librerías."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_LIBRERIAS_Volver As System.Windows.Forms.Button
    Friend WithEvents btn_LIBRERIAS_Eliminar As System.Windows.Forms.Button
    Friend WithEvents btn_LIBRERIAS_Añadir As System.Windows.Forms.Button
    Friend WithEvents lbl_LIBRERIAS As System.Windows.Forms.Label
    Friend WithEvents CheckedListBox_LIBRERIAS As System.Windows.Forms.CheckedListBox
End Class
