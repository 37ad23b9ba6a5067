<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SinonimosPSIs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SinonimosPSIs))
        Me.btn_SINONIMOS_Volver_PSIs = New System.Windows.Forms.Button
        Me.btn_SINONIMOS_Eliminar_psis = New System.Windows.Forms.Button
        Me.btn_SINÓNIMOS_PSIS = New System.Windows.Forms.Button
        Me.txt_SINONIMOS_PSIS = New System.Windows.Forms.TextBox
        Me.lbl_Sinonimos_PSIs = New System.Windows.Forms.Label
        Me.lsb_SINONIMOS_PSIS = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'btn_SINONIMOS_Volver_PSIs
        '
        Me.btn_SINONIMOS_Volver_PSIs.Location = New System.Drawing.Point(247, 273)
        Me.btn_SINONIMOS_Volver_PSIs.Name = "btn_SINONIMOS_Volver_PSIs"
        Me.btn_SINONIMOS_Volver_PSIs.Size = New System.Drawing.Size(75, 23)
        Me.btn_SINONIMOS_Volver_PSIs.TabIndex = 11
        Me.btn_SINONIMOS_Volver_PSIs.Text = "Volver"
        Me.btn_SINONIMOS_Volver_PSIs.UseVisualStyleBackColor = True
        '
        'btn_SINONIMOS_Eliminar_psis
        '
        Me.btn_SINONIMOS_Eliminar_psis.Location = New System.Drawing.Point(247, 111)
        Me.btn_SINONIMOS_Eliminar_psis.Name = "btn_SINONIMOS_Eliminar_psis"
        Me.btn_SINONIMOS_Eliminar_psis.Size = New System.Drawing.Size(75, 23)
        Me.btn_SINONIMOS_Eliminar_psis.TabIndex = 10
        Me.btn_SINONIMOS_Eliminar_psis.Text = "Eliminar"
        Me.btn_SINONIMOS_Eliminar_psis.UseVisualStyleBackColor = True
        '
        'btn_SINÓNIMOS_PSIS
        '
        Me.btn_SINÓNIMOS_PSIS.Location = New System.Drawing.Point(247, 71)
        Me.btn_SINÓNIMOS_PSIS.Name = "btn_SINÓNIMOS_PSIS"
        Me.btn_SINÓNIMOS_PSIS.Size = New System.Drawing.Size(75, 23)
        Me.btn_SINÓNIMOS_PSIS.TabIndex = 1
        Me.btn_SINÓNIMOS_PSIS.Text = "Añadir"
        Me.btn_SINÓNIMOS_PSIS.UseVisualStyleBackColor = True
        '
        'txt_SINONIMOS_PSIS
        '
        Me.txt_SINONIMOS_PSIS.Enabled = False
        Me.txt_SINONIMOS_PSIS.Location = New System.Drawing.Point(13, 36)
        Me.txt_SINONIMOS_PSIS.Name = "txt_SINONIMOS_PSIS"
        Me.txt_SINONIMOS_PSIS.Size = New System.Drawing.Size(215, 20)
        Me.txt_SINONIMOS_PSIS.TabIndex = 8
        '
        'lbl_Sinonimos_PSIs
        '
        Me.lbl_Sinonimos_PSIs.AutoSize = True
        Me.lbl_Sinonimos_PSIs.Location = New System.Drawing.Point(10, 20)
        Me.lbl_Sinonimos_PSIs.Name = "lbl_Sinonimos_PSIs"
        Me.lbl_Sinonimos_PSIs.Size = New System.Drawing.Size(84, 13)
        Me.lbl_Sinonimos_PSIs.TabIndex = 7
        Me.lbl_Sinonimos_PSIs.Text = "Nombre del PSI:"
        '
        'lsb_SINONIMOS_PSIS
        '
        Me.lsb_SINONIMOS_PSIS.FormattingEnabled = True
        Me.lsb_SINONIMOS_PSIS.Location = New System.Drawing.Point(13, 71)
        Me.lsb_SINONIMOS_PSIS.Name = "lsb_SINONIMOS_PSIS"
        Me.lsb_SINONIMOS_PSIS.Size = New System.Drawing.Size(215, 225)
        Me.lsb_SINONIMOS_PSIS.TabIndex = 6
        '
        'SinonimosPSIs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(332, 316)
        Me.Controls.Add(Me.btn_SINONIMOS_Volver_PSIs)
        Me.Controls.Add(Me.btn_SINONIMOS_Eliminar_psis)
        Me.Controls.Add(Me.btn_SINÓNIMOS_PSIS)
        Me.Controls.Add(Me.txt_SINONIMOS_PSIS)
        Me.Controls.Add(Me.lbl_Sinonimos_PSIs)
        Me.Controls.Add(Me.lsb_SINONIMOS_PSIS)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SinonimosPSIs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sinónimos PSIs."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_SINONIMOS_Volver_PSIs As System.Windows.Forms.Button
    Friend WithEvents btn_SINONIMOS_Eliminar_psis As System.Windows.Forms.Button
    Friend WithEvents btn_SINÓNIMOS_PSIS As System.Windows.Forms.Button
    Friend WithEvents txt_SINONIMOS_PSIS As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Sinonimos_PSIs As System.Windows.Forms.Label
    Friend WithEvents lsb_SINONIMOS_PSIS As System.Windows.Forms.ListBox
End Class
