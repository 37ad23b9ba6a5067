<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Script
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Script))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.AñadirScriptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AñadirCondicionalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AñadirCondicionalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AñadirSelectCaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tvwSCRIPT = New System.Windows.Forms.TreeView()
        Me.lsb_SCRIPT = New System.Windows.Forms.ListBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.lbl_ESPAÑOL = New System.Windows.Forms.Label()
        Me.lbl_INGLES = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.rtxt_di = New System.Windows.Forms.RichTextBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.lbl_MENSAJE = New System.Windows.Forms.Label()
        Me.cbo_LOCALIDADES = New System.Windows.Forms.ComboBox()
        Me.cbo_OBJETOS = New System.Windows.Forms.ComboBox()
        Me.cbo_SOUND = New System.Windows.Forms.ComboBox()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(715, 25)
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
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AñadirScriptToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(715, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'AñadirScriptToolStripMenuItem
        '
        Me.AñadirScriptToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AñadirCondicionalToolStripMenuItem, Me.AñadirCondicionalToolStripMenuItem1, Me.AñadirSelectCaseToolStripMenuItem})
        Me.AñadirScriptToolStripMenuItem.Name = "AñadirScriptToolStripMenuItem"
        Me.AñadirScriptToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.AñadirScriptToolStripMenuItem.Text = "Script"
        '
        'AñadirCondicionalToolStripMenuItem
        '
        Me.AñadirCondicionalToolStripMenuItem.Name = "AñadirCondicionalToolStripMenuItem"
        Me.AñadirCondicionalToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.AñadirCondicionalToolStripMenuItem.Text = "Añadir Script"
        '
        'AñadirCondicionalToolStripMenuItem1
        '
        Me.AñadirCondicionalToolStripMenuItem1.Name = "AñadirCondicionalToolStripMenuItem1"
        Me.AñadirCondicionalToolStripMenuItem1.Size = New System.Drawing.Size(175, 22)
        Me.AñadirCondicionalToolStripMenuItem1.Text = "Añadir Condicional"
        '
        'AñadirSelectCaseToolStripMenuItem
        '
        Me.AñadirSelectCaseToolStripMenuItem.Name = "AñadirSelectCaseToolStripMenuItem"
        Me.AñadirSelectCaseToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.AñadirSelectCaseToolStripMenuItem.Text = "Añadir Select Case"
        '
        'tvwSCRIPT
        '
        Me.tvwSCRIPT.Location = New System.Drawing.Point(0, 289)
        Me.tvwSCRIPT.Name = "tvwSCRIPT"
        Me.tvwSCRIPT.Size = New System.Drawing.Size(233, 259)
        Me.tvwSCRIPT.TabIndex = 2
        '
        'lsb_SCRIPT
        '
        Me.lsb_SCRIPT.FormattingEnabled = True
        Me.lsb_SCRIPT.Location = New System.Drawing.Point(0, 188)
        Me.lsb_SCRIPT.Name = "lsb_SCRIPT"
        Me.lsb_SCRIPT.Size = New System.Drawing.Size(703, 95)
        Me.lsb_SCRIPT.TabIndex = 3
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Cuando el juego empieza", "Cuando el juego termina"})
        Me.ComboBox1.Location = New System.Drawing.Point(4, 52)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox1.TabIndex = 4
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Persuasion", "Intento fallido de", "Antes de", "En lugar de", "Comprueba", "Carry Out", "Despues de", "Informa", ""})
        Me.ComboBox2.Location = New System.Drawing.Point(268, 52)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(166, 21)
        Me.ComboBox2.TabIndex = 5
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"si"})
        Me.ComboBox3.Location = New System.Drawing.Point(169, 52)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(93, 21)
        Me.ComboBox3.TabIndex = 6
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"""abandonar""  - Quitting the game ", """abraza"", same as ""besa"" ", """abre [something]""  - Opening ", """abre a [someone]""  - Opening ", """abre [something] con [something preferably held]""  - Unlocking it with ", """abrillanta"", same as ""lava"" ", """abstract"", a testing command not available in the final game", """aburrido [text]""  - InsultandoSuave ", """acabar""  - Quitting the game ", """actions"", a testing command not available in the final game", """adquiere [something]""  - Buying ", """afuera"", same as ""sal"" ", """agita"", same as ""ondea"" ", """ajusta [something] en/a [text]""  - Setting it to ", """anda"", same as ""vete"" ", """apaga"", same as ""desconecta"" ", """aplasta"", same as ""rompe"" ", """aprieta"", same as ""retuerce"" ", """arroja"", same as ""lanza"" ", """asesina"", same as ""ataca"" ", """ata [something]""  - Tying it to ", """ata a [someone]""  - Tying it to ", """ata [something] a [something]""  - Tying it to ", """ata a [someone] a [something]""  - Tying it to ", """ataca [something]""  - Attacking ", """ataca a [someone]""  - Attacking ", """atornilla"", same as ""gira"" ", """atraviesa [something]""  - Entering ", ""})
        Me.ComboBox4.Location = New System.Drawing.Point(440, 52)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(136, 21)
        Me.ComboBox4.TabIndex = 7
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"todo", "nada", "cualquier cosa", "cualquier cosa visible"})
        Me.ComboBox5.Location = New System.Drawing.Point(582, 52)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox5.TabIndex = 8
        '
        'lbl_ESPAÑOL
        '
        Me.lbl_ESPAÑOL.AutoSize = True
        Me.lbl_ESPAÑOL.Location = New System.Drawing.Point(1, 142)
        Me.lbl_ESPAÑOL.Name = "lbl_ESPAÑOL"
        Me.lbl_ESPAÑOL.Size = New System.Drawing.Size(45, 13)
        Me.lbl_ESPAÑOL.TabIndex = 9
        Me.lbl_ESPAÑOL.Text = "Español"
        '
        'lbl_INGLES
        '
        Me.lbl_INGLES.AutoSize = True
        Me.lbl_INGLES.Location = New System.Drawing.Point(1, 163)
        Me.lbl_INGLES.Name = "lbl_INGLES"
        Me.lbl_INGLES.Size = New System.Drawing.Size(35, 13)
        Me.lbl_INGLES.TabIndex = 10
        Me.lbl_INGLES.Text = "Inglés"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(4, 110)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(699, 20)
        Me.TextBox1.TabIndex = 11
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(628, 289)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Añadir"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(628, 496)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Aceptar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(628, 525)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "Salir"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'rtxt_di
        '
        Me.rtxt_di.Location = New System.Drawing.Point(251, 310)
        Me.rtxt_di.Name = "rtxt_di"
        Me.rtxt_di.Size = New System.Drawing.Size(282, 238)
        Me.rtxt_di.TabIndex = 15
        Me.rtxt_di.Text = ""
        Me.rtxt_di.Visible = False
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"frase 1", "frase 2", "frase 3"})
        Me.ComboBox6.Location = New System.Drawing.Point(582, 83)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox6.TabIndex = 20
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Frase 1", "Frase 2", "Frase 3"})
        Me.ComboBox7.Location = New System.Drawing.Point(440, 83)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(136, 21)
        Me.ComboBox7.TabIndex = 19
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"no"})
        Me.ComboBox8.Location = New System.Drawing.Point(169, 83)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(93, 21)
        Me.ComboBox8.TabIndex = 18
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"Objeto 1", "Objeto 2", "Objeto 3"})
        Me.ComboBox9.Location = New System.Drawing.Point(268, 83)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(166, 21)
        Me.ComboBox9.TabIndex = 17
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"jugador"})
        Me.ComboBox10.Location = New System.Drawing.Point(4, 83)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox10.TabIndex = 16
        '
        'lbl_MENSAJE
        '
        Me.lbl_MENSAJE.AutoSize = True
        Me.lbl_MENSAJE.Location = New System.Drawing.Point(248, 294)
        Me.lbl_MENSAJE.Name = "lbl_MENSAJE"
        Me.lbl_MENSAJE.Size = New System.Drawing.Size(47, 13)
        Me.lbl_MENSAJE.TabIndex = 21
        Me.lbl_MENSAJE.Text = "Mensaje"
        Me.lbl_MENSAJE.Visible = False
        '
        'cbo_LOCALIDADES
        '
        Me.cbo_LOCALIDADES.FormattingEnabled = True
        Me.cbo_LOCALIDADES.Items.AddRange(New Object() {"Localidad 1", "Localidad 2", "Localidad 3"})
        Me.cbo_LOCALIDADES.Location = New System.Drawing.Point(251, 319)
        Me.cbo_LOCALIDADES.Name = "cbo_LOCALIDADES"
        Me.cbo_LOCALIDADES.Size = New System.Drawing.Size(308, 21)
        Me.cbo_LOCALIDADES.TabIndex = 22
        Me.cbo_LOCALIDADES.Visible = False
        '
        'cbo_OBJETOS
        '
        Me.cbo_OBJETOS.FormattingEnabled = True
        Me.cbo_OBJETOS.Items.AddRange(New Object() {"Objeto 1", "Objeto 2", "Objeto 3"})
        Me.cbo_OBJETOS.Location = New System.Drawing.Point(251, 346)
        Me.cbo_OBJETOS.Name = "cbo_OBJETOS"
        Me.cbo_OBJETOS.Size = New System.Drawing.Size(308, 21)
        Me.cbo_OBJETOS.TabIndex = 23
        Me.cbo_OBJETOS.Visible = False
        '
        'cbo_SOUND
        '
        Me.cbo_SOUND.FormattingEnabled = True
        Me.cbo_SOUND.Items.AddRange(New Object() {"Sonido 1", "Sonido 2", "Sonido 3"})
        Me.cbo_SOUND.Location = New System.Drawing.Point(251, 373)
        Me.cbo_SOUND.Name = "cbo_SOUND"
        Me.cbo_SOUND.Size = New System.Drawing.Size(308, 21)
        Me.cbo_SOUND.TabIndex = 24
        Me.cbo_SOUND.Visible = False
        '
        'Script
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(715, 560)
        Me.Controls.Add(Me.cbo_SOUND)
        Me.Controls.Add(Me.cbo_OBJETOS)
        Me.Controls.Add(Me.cbo_LOCALIDADES)
        Me.Controls.Add(Me.lbl_MENSAJE)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.ComboBox10)
        Me.Controls.Add(Me.rtxt_di)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lbl_INGLES)
        Me.Controls.Add(Me.lbl_ESPAÑOL)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lsb_SCRIPT)
        Me.Controls.Add(Me.tvwSCRIPT)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Script"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Script"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents AñadirScriptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AñadirCondicionalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AñadirCondicionalToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AñadirSelectCaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tvwSCRIPT As System.Windows.Forms.TreeView
    Friend WithEvents lsb_SCRIPT As System.Windows.Forms.ListBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_ESPAÑOL As System.Windows.Forms.Label
    Friend WithEvents lbl_INGLES As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents rtxt_di As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_MENSAJE As System.Windows.Forms.Label
    Friend WithEvents cbo_LOCALIDADES As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_OBJETOS As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_SOUND As System.Windows.Forms.ComboBox
End Class
