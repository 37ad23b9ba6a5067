Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: La procedure qui suit est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.ComboBox17.Items.AddRange(New Object() {"Azul Alicia", "Blanco Antiguo", "Agua", "Aguamarina", "Azul", "Beige", "Bisque", "Negro", "Almendra blanqueado""", "Azul", "Azul Violet", "Marrón", "Madera corpulenta", "Cadete Azul", "Chartreuse", "Chocolate", "Coral", "Aciano Azul", "Barba de Maíz", "Crimson", "Cyan", "Azul Oscuro", "Cyan Oscuro", "Vara de Oro Oscuro", "Gris oscuro", "Verde Oscuro", "Kaki Oscuro", "Magenta Oscuro", "Verde Oliva Oscuro", "Naranja Oscuro", "Orquídea Oscuro", "Rojo Oscuro", "Salmón Oscuro", "Verde Mar oscuro", "Azul Pizarra oscuro", "Gris Pizarra Oscuro", "Turquesa Oscuro", "Violeta Oscuro", "Rosa Profundo", "Cielo azul", "Gris Delgado", "Azul Dodger", "Feldespato", "Ladrillo de Fuego", "Flores Blancas", "Bosque Verde", "Fucsia", "Gainsboro", "Fantasma Blanco", "Oro", "Vara de Oro", "Gris", "Verde", "Amarillo Verde", "Luna de Miel", "Rosa Caliente", "Rojo de la India", "Indigo", "Marfil", "Caqui", "Lavanda", "Rubor de Lavanda", "Verde Césped", "Chifón de limón", "Luz Azul", "Coral de Luz", "Cyan Ligero", "Luz Amarillo Vara de Oro", "Gris claro", "Luz Verde", "Luz de color rosa""", "Salmón Luz""", "Luz Verde Mar", "Cielo Azul", "Azul Pizarra Claro""", "Pizarra Gris", "Acero Azul", "Luz Amarilla", "Cal", "Verde lima", "Lino", "Magenta", "Granate", "Aguamarina Medio", "Azul Medio", "Orquídeas Medio", "Purpura Medio", "Verde Mar Medio", "Azul Pizarra Medio", "Verde Primavera Medio", "Turquesa Medio", "Rojo Violeta Medio", "Azul Medianoche", "Crema Casa de la Moneda ", "Rosa Brumoso", "Mocasín", "Blanco Navajo White", "Marina", "Encaje Antiguo", "Oliva", "Oliva Monótono", "Naranja", "Rojo Naranja", "Orquídea", "Vara de oro pálido", "Verde pálido", "Turquesa pálido", "Rojo violeta pálido", "Papaya Látigo", "Puff de Albaricoque", "Perú", "Rosa", "Ciruelo", "Polvo Azul", "Púrpura", "Rojo", "Rosa Marrón", "Azul Real", "Marrón Triste", "Salmón", "Marrón Arenoso", "Verde Mar ", "Concha de Mar", "Sienna", "Plata", "Cielo Azulado", "Azul Pizarra", "Gris Pizarra""", "Nieve", "Verde Primavera", "Acero Azul", "Bronceado", "Trullo", "Cardo", "Tomate", "Turquesa", "Violeta", "Rojo Violeta ", "Trigo", "Blanco", "Humo blanco", "Yellow", "Verde Amarillo"})
        Me.ComboBox17.Location = New System.Drawing.Point(181, 32)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(219, 21)
        Me.ComboBox17.TabIndex = 12
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(13, 35)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(52, 13)
        Me.Label89.TabIndex = 2
        Me.Label89.Text = "Tamaño"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(82, 32)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(47, 20)
        Me.TextBox20.TabIndex = 0
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label84)
        Me.GroupBox16.Controls.Add(Me.ComboBox16)
        Me.GroupBox16.Controls.Add(Me.Label86)
        Me.GroupBox16.Controls.Add(Me.Label87)
        Me.GroupBox16.Controls.Add(Me.TextBox17)
        Me.GroupBox16.Controls.Add(Me.TextBox18)
        Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.Location = New System.Drawing.Point(659, 230)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(301, 86)
        Me.GroupBox16.TabIndex = 17
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "RUTA"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(15, 43)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(40, 13)
        Me.Label84.TabIndex = 13
        Me.Label84.Text = "Color:"
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"Azul Alicia", "Blanco Antiguo", "Agua", "Aguamarina", "Azul", "Beige", "Bisque", "Negro", "Almendra blanqueado""", "Azul", "Azul Violet", "Marrón", "Madera corpulenta", "Cadete Azul", "Chartreuse", "Chocolate", "Coral", "Aciano Azul", "Barba de Maíz", "Crimson", "Cyan", "Azul Oscuro", "Cyan Oscuro", "Vara de Oro Oscuro", "Gris oscuro", "Verde Oscuro", "Kaki Oscuro", "Magenta Oscuro", "Verde Oliva Oscuro", "Naranja Oscuro", "Orquídea Oscuro", "Rojo Oscuro", "Salmón Oscuro", "Verde Mar oscuro", "Azul Pizarra oscuro", "Gris Pizarra Oscuro", "Turquesa Oscuro", "Violeta Oscuro", "Rosa Profundo", "Cielo azul", "Gris Delgado", "Azul Dodger", "Feldespato", "Ladrillo de Fuego", "Flores Blancas", "Bosque Verde", "Fucsia", "Gainsboro", "Fantasma Blanco", "Oro", "Vara de Oro", "Gris", "Verde", "Amarillo Verde", "Luna de Miel", "Rosa Caliente", "Rojo de la India", "Indigo", "Marfil", "Caqui", "Lavanda", "Rubor de Lavanda", "Verde Césped", "Chifón de limón", "Luz Azul", "Coral de Luz", "Cyan Ligero", "Luz Amarillo Vara de Oro", "Gris claro", "Luz Verde", "Luz de color rosa""", "Salmón Luz""", "Luz Verde Mar", "Cielo Azul", "Azul Pizarra Claro""", "Pizarra Gris", "Acero Azul", "Luz Amarilla", "Cal", "Verde lima", "Lino", "Magenta", "Granate", "Aguamarina Medio", "Azul Medio", "Orquídeas Medio", "Purpura Medio", "Verde Mar Medio", "Azul Pizarra Medio", "Verde Primavera Medio", "Turquesa Medio", "Rojo Violeta Medio", "Azul Medianoche", "Crema Casa de la Moneda ", "Rosa Brumoso", "Mocasín", "Blanco Navajo White", "Marina", "Encaje Antiguo", "Oliva", "Oliva Monótono", "Naranja", "Rojo Naranja", "Orquídea", "Vara de oro pálido", "Verde pálido", "Turquesa pálido", "Rojo violeta pálido", "Papaya Látigo", "Puff de Albaricoque", "Perú", "Rosa", "Ciruelo", "Polvo Azul", "Púrpura", "Rojo", "Rosa Marrón", "Azul Real", "Marrón Triste", "Salmón", "Marrón Arenoso", "Verde Mar ", "Concha de Mar", "Sienna", "Plata", "Cielo Azulado", "Azul Pizarra", "Gris Pizarra""", "Nieve", "Verde Primavera", "Acero Azul", "Bronceado", "Trullo", "Cardo", "Tomate", "Turquesa", "Violeta", "Rojo Violeta ", "Trigo", "Blanco", "Humo blanco", "Yellow", "Verde Amarillo"})
        Me.ComboBox16.Location = New System.Drawing.Point(18, 59)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(219, 21)
        Me.ComboBox16.TabIndex = 12
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(141, 22)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(96, 13)
        Me.Label86.TabIndex = 3
        Me.Label86.Text = "Desplazamiento"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(15, 22)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(49, 13)
        Me.Label87.TabIndex = 2
        Me.Label87.Text = "Rigidez"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(243, 19)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(41, 20)
        Me.TextBox17.TabIndex = 1
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(84, 19)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(47, 20)
        Me.TextBox18.TabIndex = 0
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label79)
        Me.GroupBox15.Controls.Add(Me.ComboBox15)
        Me.GroupBox15.Controls.Add(Me.Label80)
        Me.GroupBox15.Controls.Add(Me.Button4)
        Me.GroupBox15.Controls.Add(Me.Label81)
        Me.GroupBox15.Controls.Add(Me.Label82)
        Me.GroupBox15.Controls.Add(Me.TextBox14)
        Me.GroupBox15.Controls.Add(Me.TextBox15)
        Me.GroupBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.Location = New System.Drawing.Point(3, 230)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(594, 86)
        Me.GroupBox15.TabIndex = 14
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "SUBTÍTULOS DEL MAPA"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(366, 38)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(40, 13)
        Me.Label79.TabIndex = 13
        Me.Label79.Text = "Color:"
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"Azul Alicia", "Blanco Antiguo", "Agua", "Aguamarina", "Azul", "Beige", "Bisque", "Negro", "Almendra blanqueado""", "Azul", "Azul Violet", "Marrón", "Madera corpulenta", "Cadete Azul", "Chartreuse", "Chocolate", "Coral", "Aciano Azul", "Barba de Maíz", "Crimson", "Cyan", "Azul Oscuro", "Cyan Oscuro", "Vara de Oro Oscuro", "Gris oscuro", "Verde Oscuro", "Kaki Oscuro", "Magenta Oscuro", "Verde Oliva Oscuro", "Naranja Oscuro", "Orquídea Oscuro", "Rojo Oscuro", "Salmón Oscuro", "Verde Mar oscuro", "Azul Pizarra oscuro", "Gris Pizarra Oscuro", "Turquesa Oscuro", "Violeta Oscuro", "Rosa Profundo", "Cielo azul", "Gris Delgado", "Azul Dodger", "Feldespato", "Ladrillo de Fuego", "Flores Blancas", "Bosque Verde", "Fucsia", "Gainsboro", "Fantasma Blanco", "Oro", "Vara de Oro", "Gris", "Verde", "Amarillo Verde", "Luna de Miel", "Rosa Caliente", "Rojo de la India", "Indigo", "Marfil", "Caqui", "Lavanda", "Rubor de Lavanda", "Verde Césped", "Chifón de limón", "Luz Azul", "Coral de Luz", "Cyan Ligero", "Luz Amarillo Vara de Oro", "Gris claro", "Luz Verde", "Luz de color rosa""", "Salmón Luz""", "Luz Verde Mar", "Cielo Azul", "Azul Pizarra Claro""", "Pizarra Gris", "Acero Azul", "Luz Amarilla", "Cal", "Verde lima", "Lino", "Magenta", "Granate", "Aguamarina Medio", "Azul Medio", "Orquídeas Medio", "Purpura Medio", "Verde Mar Medio", "Azul Pizarra Medio", "Verde Primavera Medio", "Turquesa Medio", "Rojo Violeta Medio", "Azul Medianoche", "Crema Casa de la Moneda ", "Rosa Brumoso", "Mocasín", "Blanco Navajo White", "Marina", "Encaje Antiguo", "Oliva", "Oliva Monótono", "Naranja", "Rojo Naranja", "Orquídea", "Vara de oro pálido", "Verde pálido", "Turquesa pálido", "Rojo violeta pálido", "Papaya Látigo", "Puff de Albaricoque", "Perú", "Rosa", "Ciruelo", "Polvo Azul", "Púrpura", "Rojo", "Rosa Marrón", "Azul Real", "Marrón Triste", "Salmón", "Marrón Arenoso", "Verde Mar ", "Concha de Mar", "Sienna", "Plata", "Cielo Azulado", "Azul Pizarra", "Gris Pizarra""", "Nieve", "Verde Primavera", "Acero Azul", "Bronceado", "Trullo", "Cardo", "Tomate", "Turquesa", "Violeta", "Rojo Violeta ", "Trigo", "Blanco", "Humo blanco", "Yellow", "Verde Amarillo"})
        Me.ComboBox15.Location = New System.Drawing.Point(369, 54)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(219, 21)
        Me.ComboBox15.TabIndex = 12
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(99, 57)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(32, 13)
        Me.Label80.TabIndex = 11
        Me.Label80.Text = "Arial"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(18, 52)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 10
        Me.Button4.Text = "Fuente"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(487, 22)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(52, 13)
        Me.Label81.TabIndex = 3
        Me.Label81.Text = "Tamaño"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(15, 22)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(50, 13)
        Me.Label82.TabIndex = 2
        Me.Label82.Text = "Nombre"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(545, 19)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(41, 20)
        Me.TextBox14.TabIndex = 1
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(84, 19)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(276, 20)
        Me.TextBox15.TabIndex = 0
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label76)
        Me.GroupBox14.Controls.Add(Me.ComboBox14)
        Me.GroupBox14.Controls.Add(Me.Label77)
        Me.GroupBox14.Controls.Add(Me.Button3)
        Me.GroupBox14.Controls.Add(Me.Label78)
        Me.GroupBox14.Controls.Add(Me.TextBox13)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(3, 138)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(594, 86)
        Me.GroupBox14.TabIndex = 14
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "ANOTACIONES DEL MAPA"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(366, 38)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(40, 13)
        Me.Label76.TabIndex = 13
        Me.Label76.Text = "Color:"
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"Azul Alicia", "Blanco Antiguo", "Agua", "Aguamarina", "Azul", "Beige", "Bisque", "Negro", "Almendra blanqueado""", "Azul", "Azul Violet", "Marrón", "Madera corpulenta", "Cadete Azul", "Chartreuse", "Chocolate", "Coral", "Aciano Azul", "Barba de Maíz", "Crimson", "Cyan", "Azul Oscuro", "Cyan Oscuro", "Vara de Oro Oscuro", "Gris oscuro", "Verde Oscuro", "Kaki Oscuro", "Magenta Oscuro", "Verde Oliva Oscuro", "Naranja Oscuro", "Orquídea Oscuro", "Rojo Oscuro", "Salmón Oscuro", "Verde Mar oscuro", "Azul Pizarra oscuro", "Gris Pizarra Oscuro", "Turquesa Oscuro", "Violeta Oscuro", "Rosa Profundo", "Cielo azul", "Gris Delgado", "Azul Dodger", "Feldespato", "Ladrillo de Fuego", "Flores Blancas", "Bosque Verde", "Fucsia", "Gainsboro", "Fantasma Blanco", "Oro", "Vara de Oro", "Gris", "Verde", "Amarillo Verde", "Luna de Miel", "Rosa Caliente", "Rojo de la India", "Indigo", "Marfil", "Caqui", "Lavanda", "Rubor de Lavanda", "Verde Césped", "Chifón de limón", "Luz Azul", "Coral de Luz", "Cyan Ligero", "Luz Amarillo Vara de Oro", "Gris claro", "Luz Verde", "Luz de color rosa""", "Salmón Luz""", "Luz Verde Mar", "Cielo Azul", "Azul Pizarra Claro""", "Pizarra Gris", "Acero Azul", "Luz Amarilla", "Cal", "Verde lima", "Lino", "Magenta", "Granate", "Aguamarina Medio", "Azul Medio", "Orquídeas Medio", "Purpura Medio", "Verde Mar Medio", "Azul Pizarra Medio", "Verde Primavera Medio", "Turquesa Medio", "Rojo Violeta Medio", "Azul Medianoche", "Crema Casa de la Moneda ", "Rosa Brumoso", "Mocasín", "Blanco Navajo White", "Marina", "Encaje Antiguo", "Oliva", "Oliva Monótono", "Naranja", "Rojo Naranja", "Orquídea", "Vara de oro pálido", "Verde pálido", "Turquesa pálido", "Rojo violeta pálido", "Papaya Látigo", "Puff de Albaricoque", "Perú", "Rosa", "Ciruelo", "Polvo Azul", "Púrpura", "Rojo", "Rosa Marrón", "Azul Real", "Marrón Triste", "Salmón", "Marrón Arenoso", "Verde Mar ", "Concha de Mar", "Sienna", "Plata", "Cielo Azulado", "Azul Pizarra", "Gris Pizarra""", "Nieve", "Verde Primavera", "Acero Azul", "Bronceado", "Trullo", "Cardo", "Tomate", "Turquesa", "Violeta", "Rojo Violeta ", "Trigo", "Blanco", "Humo blanco", "Yellow", "Verde Amarillo"})
        Me.ComboBox14.Location = New System.Drawing.Point(369, 54)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(219, 21)
        Me.ComboBox14.TabIndex = 12
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(99, 57)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(32, 13)
        Me.Label77.TabIndex = 11
        Me.Label77.Text = "Arial"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(18, 52)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "Fuente"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(15, 22)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(52, 13)
        Me.Label78.TabIndex = 3
        Me.Label78.Text = "Tamaño"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(84, 19)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(41, 20)
        Me.TextBox13.TabIndex = 1
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.CheckBox3)
        Me.GroupBox10.Controls.Add(Me.TextBox16)
        Me.GroupBox10.Controls.Add(Me.Label83)
        Me.GroupBox10.Controls.Add(Me.CheckBox2)
        Me.GroupBox10.Controls.Add(Me.TextBox12)
        Me.GroupBox10.Controls.Add(Me.Label75)
        Me.GroupBox10.Controls.Add(Me.TextBox8)
        Me.GroupBox10.Controls.Add(Me.Label74)
        Me.GroupBox10.Controls.Add(Me.txt_ANCHURA_MINIMA_MAPA)
        Me.GroupBox10.Controls.Add(Me.lbl_ANCHURA_MÍNIMA_DEL_MAPA)
        Me.GroupBox10.Location = New System.Drawing.Point(659, 3)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(221, 205)
        Me.GroupBox10.TabIndex = 16
        Me.GroupBox10.TabStop = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(9, 125)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox3.TabIndex = 24
        Me.CheckBox3.Text = "Monocromo"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(169, 151)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(33, 20)
        Me.TextBox16.TabIndex = 23
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(6, 154)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(122, 13)
        Me.Label83.TabIndex = 22
        Me.Label83.Text = "Tamaño de la rejilla:"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(9, 43)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(141, 17)
        Me.CheckBox2.TabIndex = 21
        Me.CheckBox2.Text = "Recuadro del Mapa:"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(169, 95)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(33, 20)
        Me.TextBox12.TabIndex = 19
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(6, 98)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(117, 13)
        Me.Label75.TabIndex = 18
        Me.Label75.Text = "Espaciado Vertical:"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(169, 69)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(33, 20)
        Me.TextBox8.TabIndex = 17
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(6, 72)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(113, 13)
        Me.Label74.TabIndex = 16
        Me.Label74.Text = "Tamaño del borde:"
        '
        'txt_ANCHURA_MINIMA_MAPA
        '
        Me.txt_ANCHURA_MINIMA_MAPA.Location = New System.Drawing.Point(169, 13)
        Me.txt_ANCHURA_MINIMA_MAPA.Name = "txt_ANCHURA_MINIMA_MAPA"
        Me.txt_ANCHURA_MINIMA_MAPA.Size = New System.Drawing.Size(33, 20)
        Me.txt_ANCHURA_MINIMA_MAPA.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.txt_ANCHURA_MINIMA_MAPA, "(Medida en puntos: 72 = 1 pulgada)")
        '
        'lbl_ANCHURA_MÍNIMA_DEL_MAPA
        '
        Me.lbl_ANCHURA_MÍNIMA_DEL_MAPA.AutoSize = True
        Me.lbl_ANCHURA_MÍNIMA_DEL_MAPA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ANCHURA_MÍNIMA_DEL_MAPA.Location = New System.Drawing.Point(6, 16)
        Me.lbl_ANCHURA_MÍNIMA_DEL_MAPA.Name = "lbl_ANCHURA_MÍNIMA_DEL_MAPA"
        Me.lbl_ANCHURA_MÍNIMA_DEL_MAPA.Size = New System.Drawing.Size(157, 13)
        Me.lbl_ANCHURA_MÍNIMA_DEL_MAPA.TabIndex = 13
        Me.lbl_ANCHURA_MÍNIMA_DEL_MAPA.Text = "Anchura mínima del mapa:"
        Me.ToolTip1.SetToolTip(Me.lbl_ANCHURA_MÍNIMA_DEL_MAPA, "(Medida en puntos: 72 = 1 pulgada)")
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(734, 9)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(0, 13)
        Me.Label73.TabIndex = 14
        '
        'gbx_TITULO_DEL_MAPA
        '
        Me.gbx_TITULO_DEL_MAPA.Controls.Add(Me.Label72)
        Me.gbx_TITULO_DEL_MAPA.Controls.Add(Me.ComboBox13)
        Me.gbx_TITULO_DEL_MAPA.Controls.Add(Me.lbl_FUENTE_DEL_TÍTULO)
        Me.gbx_TITULO_DEL_MAPA.Controls.Add(Me.btn_FUENTE_DEL_TÍTULO)
        Me.gbx_TITULO_DEL_MAPA.Controls.Add(Me.Label71)
        Me.gbx_TITULO_DEL_MAPA.Controls.Add(Me.Label70)
        Me.gbx_TITULO_DEL_MAPA.Controls.Add(Me.TextBox7)
        Me.gbx_TITULO_DEL_MAPA.Controls.Add(Me.TextBox6)
        Me.gbx_TITULO_DEL_MAPA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbx_TITULO_DEL_MAPA.Location = New System.Drawing.Point(3, 46)
        Me.gbx_TITULO_DEL_MAPA.Name = "gbx_TITULO_DEL_MAPA"
        Me.gbx_TITULO_DEL_MAPA.Size = New System.Drawing.Size(594, 86)
        Me.gbx_TITULO_DEL_MAPA.TabIndex = 13
        Me.gbx_TITULO_DEL_MAPA.TabStop = False
        Me.gbx_TITULO_DEL_MAPA.Text = "TÍTULO DEL MAPA"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(366, 38)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(40, 13)
        Me.Label72.TabIndex = 13
        Me.Label72.Text = "Color:"
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"Azul Alicia", "Blanco Antiguo", "Agua", "Aguamarina", "Azul", "Beige", "Bisque", "Negro", "Almendra blanqueado""", "Azul", "Azul Violet", "Marrón", "Madera corpulenta", "Cadete Azul", "Chartreuse", "Chocolate", "Coral", "Aciano Azul", "Barba de Maíz", "Crimson", "Cyan", "Azul Oscuro", "Cyan Oscuro", "Vara de Oro Oscuro", "Gris oscuro", "Verde Oscuro", "Kaki Oscuro", "Magenta Oscuro", "Verde Oliva Oscuro", "Naranja Oscuro", "Orquídea Oscuro", "Rojo Oscuro", "Salmón Oscuro", "Verde Mar oscuro", "Azul Pizarra oscuro", "Gris Pizarra Oscuro", "Turquesa Oscuro", "Violeta Oscuro", "Rosa Profundo", "Cielo azul", "Gris Delgado", "Azul Dodger", "Feldespato", "Ladrillo de Fuego", "Flores Blancas", "Bosque Verde", "Fucsia", "Gainsboro", "Fantasma Blanco", "Oro", "Vara de Oro", "Gris", "Verde", "Amarillo Verde", "Luna de Miel", "Rosa Caliente", "Rojo de la India", "Indigo", "Marfil", "Caqui", "Lavanda", "Rubor de Lavanda", "Verde Césped", "Chifón de limón", "Luz Azul", "Coral de Luz", "Cyan Ligero", "Luz Amarillo Vara de Oro", "Gris claro", "Luz Verde", "Luz de color rosa""", "Salmón Luz""", "Luz Verde Mar", "Cielo Azul", "Azul Pizarra Claro""", "Pizarra Gris", "Acero Azul", "Luz Amarilla", "Cal", "Verde lima", "Lino", "Magenta", "Granate", "Aguamarina Medio", "Azul Medio", "Orquídeas Medio", "Purpura Medio", "Verde Mar Medio", "Azul Pizarra Medio", "Verde Primavera Medio", "Turquesa Medio", "Rojo Violeta Medio", "Azul Medianoche", "Crema Casa de la Moneda ", "Rosa Brumoso", "Mocasín", "Blanco Navajo White", "Marina", "Encaje Antiguo", "Oliva", "Oliva Monótono", "Naranja", "Rojo Naranja", "Orquídea", "Vara de oro pálido", "Verde pálido", "Turquesa pálido", "Rojo violeta pálido", "Papaya Látigo", "Puff de Albaricoque", "Perú", "Rosa", "Ciruelo", "Polvo Azul", "Púrpura", "Rojo", "Rosa Marrón", "Azul Real", "Marrón Triste", "Salmón", "Marrón Arenoso", "Verde Mar ", "Concha de Mar", "Sienna", "Plata", "Cielo Azulado", "Azul Pizarra", "Gris Pizarra""", "Nieve", "Verde Primavera", "Acero Azul", "Bronceado", "Trullo", "Cardo", "Tomate", "Turquesa", "Violeta", "Rojo Violeta ", "Trigo", "Blanco", "Humo blanco", "Yellow", "Verde Amarillo"})
        Me.ComboBox13.Location = New System.Drawing.Point(369, 54)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(219, 21)
        Me.ComboBox13.TabIndex = 12
        '
        'lbl_FUENTE_DEL_TÍTULO
        '
        Me.lbl_FUENTE_DEL_TÍTULO.AutoSize = True
        Me.lbl_FUENTE_DEL_TÍTULO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_FUENTE_DEL_TÍTULO.Location = New System.Drawing.Point(99, 57)
        Me.lbl_FUENTE_DEL_TÍTULO.Name = "lbl_FUENTE_DEL_TÍTULO"
        Me.lbl_FUENTE_DEL_TÍTULO.Size = New System.Drawing.Size(32, 13)
        Me.lbl_FUENTE_DEL_TÍTULO.TabIndex = 11
        Me.lbl_FUENTE_DEL_TÍTULO.Text = "Arial"
        '
        'btn_FUENTE_DEL_TÍTULO
        '
        Me.btn_FUENTE_DEL_TÍTULO.Location = New System.Drawing.Point(18, 52)
        Me.btn_FUENTE_DEL_TÍTULO.Name = "btn_FUENTE_DEL_TÍTULO"
        Me.btn_FUENTE_DEL_TÍTULO.Size = New System.Drawing.Size(75, 23)
        Me.btn_FUENTE_DEL_TÍTULO.TabIndex = 10
        Me.btn_FUENTE_DEL_TÍTULO.Text = "Fuente"
        Me.btn_FUENTE_DEL_TÍTULO.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(487, 22)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(52, 13)
        Me.Label71.TabIndex = 3
        Me.Label71.Text = "Tamaño"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(15, 22)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(50, 13)
        Me.Label70.TabIndex = 2
        Me.Label70.Text = "Nombre"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(545, 19)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(41, 20)
        Me.TextBox7.TabIndex = 1
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(84, 19)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(276, 20)
        Me.TextBox6.TabIndex = 0
        '
        'lbl_FUENTE_MAPA
        '
        Me.lbl_FUENTE_MAPA.AutoSize = True
        Me.lbl_FUENTE_MAPA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_FUENTE_MAPA.Location = New System.Drawing.Point(102, 11)
        Me.lbl_FUENTE_MAPA.Name = "lbl_FUENTE_MAPA"
        Me.lbl_FUENTE_MAPA.Size = New System.Drawing.Size(32, 13)
        Me.lbl_FUENTE_MAPA.TabIndex = 9
        Me.lbl_FUENTE_MAPA.Text = "Arial"
        '
        'btn_FUENTE_MAPA
        '
        Me.btn_FUENTE_MAPA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_FUENTE_MAPA.Location = New System.Drawing.Point(21, 6)
        Me.btn_FUENTE_MAPA.Name = "btn_FUENTE_MAPA"
        Me.btn_FUENTE_MAPA.Size = New System.Drawing.Size(75, 23)
        Me.btn_FUENTE_MAPA.TabIndex = 8
        Me.btn_FUENTE_MAPA.Text = "Fuente"
        Me.btn_FUENTE_MAPA.UseVisualStyleBackColor = True
        '
        'btn_VER_TEXTO_MAPA
        '
        Me.btn_VER_TEXTO_MAPA.AutoSize = True
        Me.btn_VER_TEXTO_MAPA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_VER_TEXTO_MAPA.Image = CType(resources.GetObject("btn_VER_TEXTO_MAPA.Image"), System.Drawing.Image)
        Me.btn_VER_TEXTO_MAPA.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btn_VER_TEXTO_MAPA.Location = New System.Drawing.Point(787, 589)
        Me.btn_VER_TEXTO_MAPA.Name = "btn_VER_TEXTO_MAPA"
        Me.btn_VER_TEXTO_MAPA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_VER_TEXTO_MAPA.Size = New System.Drawing.Size(177, 39)
        Me.btn_VER_TEXTO_MAPA.TabIndex = 7
        Me.btn_VER_TEXTO_MAPA.Text = "Generar Código Inform"
        Me.btn_VER_TEXTO_MAPA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_VER_TEXTO_MAPA.UseVisualStyleBackColor = True
        '
        'TabORTOGRAFÍA
        '
        Me.TabORTOGRAFÍA.Controls.Add(Me.ProgressBarFiltrarListado)
        Me.TabORTOGRAFÍA.Controls.Add(Me.MenuStripOrtografia)
        Me.TabORTOGRAFÍA.Controls.Add(Me.btn_FILTRAR)
        Me.TabORTOGRAFÍA.Controls.Add(Me.lbl_TEXTO_FUENTE_FILTRADO)
        Me.TabORTOGRAFÍA.Controls.Add(Me.lbl_TEXTO_FUENTE_ORIGINAL)
        Me.TabORTOGRAFÍA.Controls.Add(Me.rtxt_TEXTO_FUENTE_FILTRADO)
        Me.TabORTOGRAFÍA.Controls.Add(Me.rtxt_TEXTO_FUENTE_ORIGINAL)
        Me.TabORTOGRAFÍA.Location = New System.Drawing.Point(4, 25)
        Me.TabORTOGRAFÍA.Name = "TabORTOGRAFÍA"
        Me.TabORTOGRAFÍA.Size = New System.Drawing.Size(1047, 694)
        Me.TabORTOGRAFÍA.TabIndex = 5
        Me.TabORTOGRAFÍA.Text = "Ortografía"
        Me.TabORTOGRAFÍA.UseVisualStyleBackColor = True
        '
        'ProgressBarFiltrarListado
        '
        Me.ProgressBarFiltrarListado.Location = New System.Drawing.Point(6, 612)
        Me.ProgressBarFiltrarListado.Name = "ProgressBarFiltrarListado"
        Me.ProgressBarFiltrarListado.Size = New System.Drawing.Size(827, 23)
        Me.ProgressBarFiltrarListado.TabIndex = 8
        '
        'MenuStripOrtografia
        '
        Me.MenuStripOrtografia.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FiltrarToolStripMenuItem})
        Me.MenuStripOrtografia.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripOrtografia.Name = "MenuStripOrtografia"
        Me.MenuStripOrtografia.Size = New System.Drawing.Size(1047, 24)
        Me.MenuStripOrtografia.TabIndex = 7
        Me.MenuStripOrtografia.Text = "MenuStripOrtografia"
        '
        'FiltrarToolStripMenuItem
        '
        Me.FiltrarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FiltrarToolStripMenuItem2, Me.EditarFuenteToolStripMenuItem, Me.EditarFiltradoToolStripMenuItem1, Me.ToolStripMenuItem5, Me.CargarFicheroToolStripMenuItem})
        Me.FiltrarToolStripMenuItem.Name = "FiltrarToolStripMenuItem"
        Me.FiltrarToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.FiltrarToolStripMenuItem.Text = "&Fichero"
        '
        'FiltrarToolStripMenuItem2
        '
        Me.FiltrarToolStripMenuItem2.Image = CType(resources.GetObject("FiltrarToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.FiltrarToolStripMenuItem2.Name = "FiltrarToolStripMenuItem2"
        Me.FiltrarToolStripMenuItem2.Size = New System.Drawing.Size(156, 22)
        Me.FiltrarToolStripMenuItem2.Text = "&Filtrar"
        '
        'EditarFuenteToolStripMenuItem
        '
        Me.EditarFuenteToolStripMenuItem.Image = CType(resources.GetObject("EditarFuenteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EditarFuenteToolStripMenuItem.Name = "EditarFuenteToolStripMenuItem"
        Me.EditarFuenteToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.EditarFuenteToolStripMenuItem.Text = "Editar &Fuente"
        '
        'EditarFiltradoToolStripMenuItem1
        '
        Me.EditarFiltradoToolStripMenuItem1.Image = CType(resources.GetObject("EditarFiltradoToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.EditarFiltradoToolStripMenuItem1.Name = "EditarFiltradoToolStripMenuItem1"
        Me.EditarFiltradoToolStripMenuItem1.Size = New System.Drawing.Size(156, 22)
        Me.EditarFiltradoToolStripMenuItem1.Text = "Editar F&iltrado"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(153, 6)
        '
        'CargarFicheroToolStripMenuItem
        '
        Me.CargarFicheroToolStripMenuItem.Image = CType(resources.GetObject("CargarFicheroToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CargarFicheroToolStripMenuItem.Name = "CargarFicheroToolStripMenuItem"
        Me.CargarFicheroToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.CargarFicheroToolStripMenuItem.Text = "&Cargar Fichero"
        '
        'btn_FILTRAR
        '
        Me.btn_FILTRAR.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.btn_FILTRAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_FILTRAR.Location = New System.Drawing.Point(839, 612)
        Me.btn_FILTRAR.Name = "btn_FILTRAR"
        Me.btn_FILTRAR.Size = New System.Drawing.Size(125, 23)
        Me.btn_FILTRAR.TabIndex = 5
        Me.btn_FILTRAR.Text = "Filtrar"
        Me.btn_FILTRAR.UseVisualStyleBackColor = True
        '
        'lbl_TEXTO_FUENTE_FILTRADO
        '
        Me.lbl_TEXTO_FUENTE_FILTRADO.AutoSize = True
        Me.lbl_TEXTO_FUENTE_FILTRADO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
