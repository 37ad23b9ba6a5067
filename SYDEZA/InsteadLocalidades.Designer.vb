<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InsteadLocalidades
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
        Me.lbl_NOMBRE_LOCALIDAD_EN_INSTEAD = New System.Windows.Forms.Label
        Me.txt_NOMBRE_LOCALIDAD_EN_INSTEAD = New System.Windows.Forms.TextBox
        Me.lbl_INSTEAD_LOCALIDAD_NW = New System.Windows.Forms.Label
        Me.txt_INSTEAD_LOCALIDAD_NW = New System.Windows.Forms.TextBox
        Me.lbl_INSTEAD_LOCALIDAD_N = New System.Windows.Forms.Label
        Me.txt_INSTEAD_LOCALIDAD_N = New System.Windows.Forms.TextBox
        Me.lbl_INSTEAD_LOCALIDAD_NE = New System.Windows.Forms.Label
        Me.txt_INSTEAD_LOCALIDAD_NE = New System.Windows.Forms.TextBox
        Me.lbl_INSTEAD_LOCALIDAD_W = New System.Windows.Forms.Label
        Me.txt_INSTEAD_LOCALIDAD_W = New System.Windows.Forms.TextBox
        Me.lbl_INSTEAD_LOCALIDAD_E = New System.Windows.Forms.Label
        Me.txt_INSTEAD_LOCALIDAD_E = New System.Windows.Forms.TextBox
        Me.lbl_INSTEAD_LOCALIDAD_SW = New System.Windows.Forms.Label
        Me.txt_INSTEAD_LOCALIDAD_SW = New System.Windows.Forms.TextBox
        Me.lbl_INSTEAD_LOCALIDAD_S = New System.Windows.Forms.Label
        Me.txt_INSTEAD_LOCALIDAD_S = New System.Windows.Forms.TextBox
        Me.lbl_INSTEAD_LOCALIDAD_SE = New System.Windows.Forms.Label
        Me.txt_INSTEAD_LOCALIDAD_SE = New System.Windows.Forms.TextBox
        Me.lbl_INSTEAD_LOCALIDAD_ENTRAR = New System.Windows.Forms.Label
        Me.txt_INSTEAD_LOCALIDAD_ENTRAR = New System.Windows.Forms.TextBox
        Me.lbl_INSTEAD_LOCALIDAD_SALIR = New System.Windows.Forms.Label
        Me.txt_INSTEAD_LOCALIDAD_SALIR = New System.Windows.Forms.TextBox
        Me.lbl_INSTEAD_LOCALIDAD_SUBIR = New System.Windows.Forms.Label
        Me.txt_INSTEAD_LOCALIDAD_SUBIR = New System.Windows.Forms.TextBox
        Me.lbl_INSTEAD_LOCALIDAD_BAJAR = New System.Windows.Forms.Label
        Me.txt_INSTEAD_LOCALIDAD_BAJAR = New System.Windows.Forms.TextBox
        Me.btn_INSTEAD_Volver = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lbl_NOMBRE_LOCALIDAD_EN_INSTEAD
        '
        Me.lbl_NOMBRE_LOCALIDAD_EN_INSTEAD.AutoSize = True
        Me.lbl_NOMBRE_LOCALIDAD_EN_INSTEAD.Location = New System.Drawing.Point(10, 20)
        Me.lbl_NOMBRE_LOCALIDAD_EN_INSTEAD.Name = "lbl_NOMBRE_LOCALIDAD_EN_INSTEAD"
        Me.lbl_NOMBRE_LOCALIDAD_EN_INSTEAD.Size = New System.Drawing.Size(56, 13)
        Me.lbl_NOMBRE_LOCALIDAD_EN_INSTEAD.TabIndex = 0
        Me.lbl_NOMBRE_LOCALIDAD_EN_INSTEAD.Text = "Localidad:"
        '
        'txt_NOMBRE_LOCALIDAD_EN_INSTEAD
        '
        Me.txt_NOMBRE_LOCALIDAD_EN_INSTEAD.Enabled = False
        Me.txt_NOMBRE_LOCALIDAD_EN_INSTEAD.Location = New System.Drawing.Point(100, 17)
        Me.txt_NOMBRE_LOCALIDAD_EN_INSTEAD.Name = "txt_NOMBRE_LOCALIDAD_EN_INSTEAD"
        Me.txt_NOMBRE_LOCALIDAD_EN_INSTEAD.Size = New System.Drawing.Size(400, 20)
        Me.txt_NOMBRE_LOCALIDAD_EN_INSTEAD.TabIndex = 1
        '
        'lbl_INSTEAD_LOCALIDAD_NW
        '
        Me.lbl_INSTEAD_LOCALIDAD_NW.AutoSize = True
        Me.lbl_INSTEAD_LOCALIDAD_NW.Location = New System.Drawing.Point(10, 58)
        Me.lbl_INSTEAD_LOCALIDAD_NW.Name = "lbl_INSTEAD_LOCALIDAD_NW"
        Me.lbl_INSTEAD_LOCALIDAD_NW.Size = New System.Drawing.Size(60, 13)
        Me.lbl_INSTEAD_LOCALIDAD_NW.TabIndex = 2
        Me.lbl_INSTEAD_LOCALIDAD_NW.Text = "Noroeste:"
        '
        'txt_INSTEAD_LOCALIDAD_NW
        '
        Me.txt_INSTEAD_LOCALIDAD_NW.Location = New System.Drawing.Point(100, 55)
        Me.txt_INSTEAD_LOCALIDAD_NW.Name = "txt_INSTEAD_LOCALIDAD_NW"
        Me.txt_INSTEAD_LOCALIDAD_NW.Size = New System.Drawing.Size(400, 20)
        Me.txt_INSTEAD_LOCALIDAD_NW.TabIndex = 3
        '
        'lbl_INSTEAD_LOCALIDAD_N
        '
        Me.lbl_INSTEAD_LOCALIDAD_N.AutoSize = True
        Me.lbl_INSTEAD_LOCALIDAD_N.Location = New System.Drawing.Point(10, 86)
        Me.lbl_INSTEAD_LOCALIDAD_N.Name = "lbl_INSTEAD_LOCALIDAD_N"
        Me.lbl_INSTEAD_LOCALIDAD_N.Size = New System.Drawing.Size(60, 13)
        Me.lbl_INSTEAD_LOCALIDAD_N.TabIndex = 4
        Me.lbl_INSTEAD_LOCALIDAD_N.Text = "Norte:"
        '
        'txt_INSTEAD_LOCALIDAD_N
        '
        Me.txt_INSTEAD_LOCALIDAD_N.Location = New System.Drawing.Point(100, 83)
        Me.txt_INSTEAD_LOCALIDAD_N.Name = "txt_INSTEAD_LOCALIDAD_N"
        Me.txt_INSTEAD_LOCALIDAD_N.Size = New System.Drawing.Size(400, 20)
        Me.txt_INSTEAD_LOCALIDAD_N.TabIndex = 5
        '
        'lbl_INSTEAD_LOCALIDAD_NE
        '
        Me.lbl_INSTEAD_LOCALIDAD_NE.AutoSize = True
        Me.lbl_INSTEAD_LOCALIDAD_NE.Location = New System.Drawing.Point(10, 114)
        Me.lbl_INSTEAD_LOCALIDAD_NE.Name = "lbl_INSTEAD_LOCALIDAD_NE"
        Me.lbl_INSTEAD_LOCALIDAD_NE.Size = New System.Drawing.Size(60, 13)
        Me.lbl_INSTEAD_LOCALIDAD_NE.TabIndex = 6
        Me.lbl_INSTEAD_LOCALIDAD_NE.Text = "Noreste:"
        '
        'txt_INSTEAD_LOCALIDAD_NE
        '
        Me.txt_INSTEAD_LOCALIDAD_NE.Location = New System.Drawing.Point(100, 111)
        Me.txt_INSTEAD_LOCALIDAD_NE.Name = "txt_INSTEAD_LOCALIDAD_NE"
        Me.txt_INSTEAD_LOCALIDAD_NE.Size = New System.Drawing.Size(400, 20)
        Me.txt_INSTEAD_LOCALIDAD_NE.TabIndex = 7
        '
        'lbl_INSTEAD_LOCALIDAD_W
        '
        Me.lbl_INSTEAD_LOCALIDAD_W.AutoSize = True
        Me.lbl_INSTEAD_LOCALIDAD_W.Location = New System.Drawing.Point(10, 142)
        Me.lbl_INSTEAD_LOCALIDAD_W.Name = "lbl_INSTEAD_LOCALIDAD_W"
        Me.lbl_INSTEAD_LOCALIDAD_W.Size = New System.Drawing.Size(60, 13)
        Me.lbl_INSTEAD_LOCALIDAD_W.TabIndex = 8
        Me.lbl_INSTEAD_LOCALIDAD_W.Text = "Oeste:"
        '
        'txt_INSTEAD_LOCALIDAD_W
        '
        Me.txt_INSTEAD_LOCALIDAD_W.Location = New System.Drawing.Point(100, 139)
        Me.txt_INSTEAD_LOCALIDAD_W.Name = "txt_INSTEAD_LOCALIDAD_W"
        Me.txt_INSTEAD_LOCALIDAD_W.Size = New System.Drawing.Size(400, 20)
        Me.txt_INSTEAD_LOCALIDAD_W.TabIndex = 9
        '
        'lbl_INSTEAD_LOCALIDAD_E
        '
        Me.lbl_INSTEAD_LOCALIDAD_E.AutoSize = True
        Me.lbl_INSTEAD_LOCALIDAD_E.Location = New System.Drawing.Point(10, 170)
        Me.lbl_INSTEAD_LOCALIDAD_E.Name = "lbl_INSTEAD_LOCALIDAD_E"
        Me.lbl_INSTEAD_LOCALIDAD_E.Size = New System.Drawing.Size(60, 13)
        Me.lbl_INSTEAD_LOCALIDAD_E.TabIndex = 10
        Me.lbl_INSTEAD_LOCALIDAD_E.Text = "Este:"
        '
        'txt_INSTEAD_LOCALIDAD_E
        '
        Me.txt_INSTEAD_LOCALIDAD_E.Location = New System.Drawing.Point(100, 167)
        Me.txt_INSTEAD_LOCALIDAD_E.Name = "txt_INSTEAD_LOCALIDAD_E"
        Me.txt_INSTEAD_LOCALIDAD_E.Size = New System.Drawing.Size(400, 20)
        Me.txt_INSTEAD_LOCALIDAD_E.TabIndex = 11
        '
        'lbl_INSTEAD_LOCALIDAD_SW
        '
        Me.lbl_INSTEAD_LOCALIDAD_SW.AutoSize = True
        Me.lbl_INSTEAD_LOCALIDAD_SW.Location = New System.Drawing.Point(10, 198)
        Me.lbl_INSTEAD_LOCALIDAD_SW.Name = "lbl_INSTEAD_LOCALIDAD_SW"
        Me.lbl_INSTEAD_LOCALIDAD_SW.Size = New System.Drawing.Size(60, 13)
        Me.lbl_INSTEAD_LOCALIDAD_SW.TabIndex = 12
        Me.lbl_INSTEAD_LOCALIDAD_SW.Text = "Suroeste:"
        '
        'txt_INSTEAD_LOCALIDAD_SW
        '
        Me.txt_INSTEAD_LOCALIDAD_SW.Location = New System.Drawing.Point(100, 195)
        Me.txt_INSTEAD_LOCALIDAD_SW.Name = "txt_INSTEAD_LOCALIDAD_SW"
        Me.txt_INSTEAD_LOCALIDAD_SW.Size = New System.Drawing.Size(400, 20)
        Me.txt_INSTEAD_LOCALIDAD_SW.TabIndex = 13
        '
        'lbl_INSTEAD_LOCALIDAD_S
        '
        Me.lbl_INSTEAD_LOCALIDAD_S.AutoSize = True
        Me.lbl_INSTEAD_LOCALIDAD_S.Location = New System.Drawing.Point(10, 226)
        Me.lbl_INSTEAD_LOCALIDAD_S.Name = "lbl_INSTEAD_LOCALIDAD_S"
        Me.lbl_INSTEAD_LOCALIDAD_S.Size = New System.Drawing.Size(60, 13)
        Me.lbl_INSTEAD_LOCALIDAD_S.TabIndex = 14
        Me.lbl_INSTEAD_LOCALIDAD_S.Text = "Sur:"
        '
        'txt_INSTEAD_LOCALIDAD_S
        '
        Me.txt_INSTEAD_LOCALIDAD_S.Location = New System.Drawing.Point(100, 223)
        Me.txt_INSTEAD_LOCALIDAD_S.Name = "txt_INSTEAD_LOCALIDAD_S"
        Me.txt_INSTEAD_LOCALIDAD_S.Size = New System.Drawing.Size(400, 20)
        Me.txt_INSTEAD_LOCALIDAD_S.TabIndex = 15
        '
        'lbl_INSTEAD_LOCALIDAD_SE
        '
        Me.lbl_INSTEAD_LOCALIDAD_SE.AutoSize = True
        Me.lbl_INSTEAD_LOCALIDAD_SE.Location = New System.Drawing.Point(10, 254)
        Me.lbl_INSTEAD_LOCALIDAD_SE.Name = "lbl_INSTEAD_LOCALIDAD_SE"
        Me.lbl_INSTEAD_LOCALIDAD_SE.Size = New System.Drawing.Size(60, 13)
        Me.lbl_INSTEAD_LOCALIDAD_SE.TabIndex = 16
        Me.lbl_INSTEAD_LOCALIDAD_SE.Text = "Sureste:"
        '
        'txt_INSTEAD_LOCALIDAD_SE
        '
        Me.txt_INSTEAD_LOCALIDAD_SE.Location = New System.Drawing.Point(100, 251)
        Me.txt_INSTEAD_LOCALIDAD_SE.Name = "txt_INSTEAD_LOCALIDAD_SE"
        Me.txt_INSTEAD_LOCALIDAD_SE.Size = New System.Drawing.Size(400, 20)
        Me.txt_INSTEAD_LOCALIDAD_SE.TabIndex = 17
        '
        'lbl_INSTEAD_LOCALIDAD_ENTRAR
        '
        Me.lbl_INSTEAD_LOCALIDAD_ENTRAR.AutoSize = True
        Me.lbl_INSTEAD_LOCALIDAD_ENTRAR.Location = New System.Drawing.Point(10, 282)
        Me.lbl_INSTEAD_LOCALIDAD_ENTRAR.Name = "lbl_INSTEAD_LOCALIDAD_ENTRAR"
        Me.lbl_INSTEAD_LOCALIDAD_ENTRAR.Size = New System.Drawing.Size(60, 13)
        Me.lbl_INSTEAD_LOCALIDAD_ENTRAR.TabIndex = 18
        Me.lbl_INSTEAD_LOCALIDAD_ENTRAR.Text = "Entrar:"
        '
        'txt_INSTEAD_LOCALIDAD_ENTRAR
        '
        Me.txt_INSTEAD_LOCALIDAD_ENTRAR.Location = New System.Drawing.Point(100, 279)
        Me.txt_INSTEAD_LOCALIDAD_ENTRAR.Name = "txt_INSTEAD_LOCALIDAD_ENTRAR"
        Me.txt_INSTEAD_LOCALIDAD_ENTRAR.Size = New System.Drawing.Size(400, 20)
        Me.txt_INSTEAD_LOCALIDAD_ENTRAR.TabIndex = 19
        '
        'lbl_INSTEAD_LOCALIDAD_SALIR
        '
        Me.lbl_INSTEAD_LOCALIDAD_SALIR.AutoSize = True
        Me.lbl_INSTEAD_LOCALIDAD_SALIR.Location = New System.Drawing.Point(10, 310)
        Me.lbl_INSTEAD_LOCALIDAD_SALIR.Name = "lbl_INSTEAD_LOCALIDAD_SALIR"
        Me.lbl_INSTEAD_LOCALIDAD_SALIR.Size = New System.Drawing.Size(60, 13)
        Me.lbl_INSTEAD_LOCALIDAD_SALIR.TabIndex = 20
        Me.lbl_INSTEAD_LOCALIDAD_SALIR.Text = "Salir:"
        '
        'txt_INSTEAD_LOCALIDAD_SALIR
        '
        Me.txt_INSTEAD_LOCALIDAD_SALIR.Location = New System.Drawing.Point(100, 307)
        Me.txt_INSTEAD_LOCALIDAD_SALIR.Name = "txt_INSTEAD_LOCALIDAD_SALIR"
        Me.txt_INSTEAD_LOCALIDAD_SALIR.Size = New System.Drawing.Size(400, 20)
        Me.txt_INSTEAD_LOCALIDAD_SALIR.TabIndex = 21
        '
        'lbl_INSTEAD_LOCALIDAD_SUBIR
        '
        Me.lbl_INSTEAD_LOCALIDAD_SUBIR.AutoSize = True
        Me.lbl_INSTEAD_LOCALIDAD_SUBIR.Location = New System.Drawing.Point(10, 338)
        Me.lbl_INSTEAD_LOCALIDAD_SUBIR.Name = "lbl_INSTEAD_LOCALIDAD_SUBIR"
        Me.lbl_INSTEAD_LOCALIDAD_SUBIR.Size = New System.Drawing.Size(60, 13)
        Me.lbl_INSTEAD_LOCALIDAD_SUBIR.TabIndex = 22
        Me.lbl_INSTEAD_LOCALIDAD_SUBIR.Text = "Subir:"
        '
        'txt_INSTEAD_LOCALIDAD_SUBIR
        '
        Me.txt_INSTEAD_LOCALIDAD_SUBIR.Location = New System.Drawing.Point(100, 335)
        Me.txt_INSTEAD_LOCALIDAD_SUBIR.Name = "txt_INSTEAD_LOCALIDAD_SUBIR"
        Me.txt_INSTEAD_LOCALIDAD_SUBIR.Size = New System.Drawing.Size(400, 20)
        Me.txt_INSTEAD_LOCALIDAD_SUBIR.TabIndex = 23
        '
        'lbl_INSTEAD_LOCALIDAD_BAJAR
        '
        Me.lbl_INSTEAD_LOCALIDAD_BAJAR.AutoSize = True
        Me.lbl_INSTEAD_LOCALIDAD_BAJAR.Location = New System.Drawing.Point(10, 366)
        Me.lbl_INSTEAD_LOCALIDAD_BAJAR.Name = "lbl_INSTEAD_LOCALIDAD_BAJAR"
        Me.lbl_INSTEAD_LOCALIDAD_BAJAR.Size = New System.Drawing.Size(60, 13)
        Me.lbl_INSTEAD_LOCALIDAD_BAJAR.TabIndex = 24
        Me.lbl_INSTEAD_LOCALIDAD_BAJAR.Text = "Bajar:"
        '
        'txt_INSTEAD_LOCALIDAD_BAJAR
        '
        Me.txt_INSTEAD_LOCALIDAD_BAJAR.Location = New System.Drawing.Point(100, 363)
        Me.txt_INSTEAD_LOCALIDAD_BAJAR.Name = "txt_INSTEAD_LOCALIDAD_BAJAR"
        Me.txt_INSTEAD_LOCALIDAD_BAJAR.Size = New System.Drawing.Size(400, 20)
        Me.txt_INSTEAD_LOCALIDAD_BAJAR.TabIndex = 25
        '
        'btn_INSTEAD_Volver
        '
        Me.btn_INSTEAD_Volver.Location = New System.Drawing.Point(425, 399)
        Me.btn_INSTEAD_Volver.Name = "btn_INSTEAD_Volver"
        Me.btn_INSTEAD_Volver.Size = New System.Drawing.Size(75, 23)
        Me.btn_INSTEAD_Volver.TabIndex = 26
        Me.btn_INSTEAD_Volver.Text = "Volver"
        Me.btn_INSTEAD_Volver.UseVisualStyleBackColor = True
        '
        'InsteadLocalidades
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(515, 437)
        Me.Controls.Add(Me.lbl_NOMBRE_LOCALIDAD_EN_INSTEAD)
        Me.Controls.Add(Me.txt_NOMBRE_LOCALIDAD_EN_INSTEAD)
        Me.Controls.Add(Me.lbl_INSTEAD_LOCALIDAD_NW)
        Me.Controls.Add(Me.txt_INSTEAD_LOCALIDAD_NW)
        Me.Controls.Add(Me.lbl_INSTEAD_LOCALIDAD_N)
        Me.Controls.Add(Me.txt_INSTEAD_LOCALIDAD_N)
        Me.Controls.Add(Me.lbl_INSTEAD_LOCALIDAD_NE)
        Me.Controls.Add(Me.txt_INSTEAD_LOCALIDAD_NE)
        Me.Controls.Add(Me.lbl_INSTEAD_LOCALIDAD_W)
        Me.Controls.Add(Me.txt_INSTEAD_LOCALIDAD_W)
        Me.Controls.Add(Me.lbl_INSTEAD_LOCALIDAD_E)
        Me.Controls.Add(Me.txt_INSTEAD_LOCALIDAD_E)
        Me.Controls.Add(Me.lbl_INSTEAD_LOCALIDAD_SW)
        Me.Controls.Add(Me.txt_INSTEAD_LOCALIDAD_SW)
        Me.Controls.Add(Me.lbl_INSTEAD_LOCALIDAD_S)
        Me.Controls.Add(Me.txt_INSTEAD_LOCALIDAD_S)
        Me.Controls.Add(Me.lbl_INSTEAD_LOCALIDAD_SE)
        Me.Controls.Add(Me.txt_INSTEAD_LOCALIDAD_SE)
        Me.Controls.Add(Me.lbl_INSTEAD_LOCALIDAD_ENTRAR)
        Me.Controls.Add(Me.txt_INSTEAD_LOCALIDAD_ENTRAR)
        Me.Controls.Add(Me.lbl_INSTEAD_LOCALIDAD_SALIR)
        Me.Controls.Add(Me.txt_INSTEAD_LOCALIDAD_SALIR)
        Me.Controls.Add(Me.lbl_INSTEAD_LOCALIDAD_SUBIR)
        Me.Controls.Add(Me.txt_INSTEAD_LOCALIDAD_SUBIR)
        Me.Controls.Add(Me.lbl_INSTEAD_LOCALIDAD_BAJAR)
        Me.Controls.Add(Me.txt_INSTEAD_LOCALIDAD_BAJAR)
        Me.Controls.Add(Me.btn_INSTEAD_Volver)
        Me.Name = "InsteadLocalidades"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Instead de las salidas de la localidad."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_NOMBRE_LOCALIDAD_EN_INSTEAD As System.Windows.Forms.Label
    Friend WithEvents txt_NOMBRE_LOCALIDAD_EN_INSTEAD As System.Windows.Forms.TextBox
    Friend WithEvents lbl_INSTEAD_LOCALIDAD_NW As System.Windows.Forms.Label
    Friend WithEvents txt_INSTEAD_LOCALIDAD_NW As System.Windows.Forms.TextBox
    Friend WithEvents lbl_INSTEAD_LOCALIDAD_N As System.Windows.Forms.Label
    Friend WithEvents txt_INSTEAD_LOCALIDAD_N As System.Windows.Forms.TextBox
    Friend WithEvents lbl_INSTEAD_LOCALIDAD_NE As System.Windows.Forms.Label
    Friend WithEvents txt_INSTEAD_LOCALIDAD_NE As System.Windows.Forms.TextBox
    Friend WithEvents lbl_INSTEAD_LOCALIDAD_W As System.Windows.Forms.Label
    Friend WithEvents txt_INSTEAD_LOCALIDAD_W As System.Windows.Forms.TextBox
    Friend WithEvents lbl_INSTEAD_LOCALIDAD_E As System.Windows.Forms.Label
    Friend WithEvents txt_INSTEAD_LOCALIDAD_E As System.Windows.Forms.TextBox
    Friend WithEvents lbl_INSTEAD_LOCALIDAD_SW As System.Windows.Forms.Label
    Friend WithEvents txt_INSTEAD_LOCALIDAD_SW As System.Windows.Forms.TextBox
    Friend WithEvents lbl_INSTEAD_LOCALIDAD_S As System.Windows.Forms.Label
    Friend WithEvents txt_INSTEAD_LOCALIDAD_S As System.Windows.Forms.TextBox
    Friend WithEvents lbl_INSTEAD_LOCALIDAD_SE As System.Windows.Forms.Label
    Friend WithEvents txt_INSTEAD_LOCALIDAD_SE As System.Windows.Forms.TextBox
    Friend WithEvents lbl_INSTEAD_LOCALIDAD_ENTRAR As System.Windows.Forms.Label
    Friend WithEvents txt_INSTEAD_LOCALIDAD_ENTRAR As System.Windows.Forms.TextBox
    Friend WithEvents lbl_INSTEAD_LOCALIDAD_SALIR As System.Windows.Forms.Label
    Friend WithEvents txt_INSTEAD_LOCALIDAD_SALIR As System.Windows.Forms.TextBox
    Friend WithEvents lbl_INSTEAD_LOCALIDAD_SUBIR As System.Windows.Forms.Label
    Friend WithEvents txt_INSTEAD_LOCALIDAD_SUBIR As System.Windows.Forms.TextBox
    Friend WithEvents lbl_INSTEAD_LOCALIDAD_BAJAR As System.Windows.Forms.Label
    Friend WithEvents txt_INSTEAD_LOCALIDAD_BAJAR As System.Windows.Forms.TextBox
    Friend WithEvents btn_INSTEAD_Volver As System.Windows.Forms.Button
End Class
