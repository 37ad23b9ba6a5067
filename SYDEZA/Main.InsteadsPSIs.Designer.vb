Partial Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(166, 291)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(126, 20)
        Me.TextBox2.TabIndex = 118
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(163, 275)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(38, 13)
        Me.Label99.TabIndex = 117
        Me.Label99.Text = "sobre"
        '
        'lbl_PSI_COGER
        '
        Me.lbl_PSI_COGER.AutoSize = True
        Me.lbl_PSI_COGER.Location = New System.Drawing.Point(60, 212)
        Me.lbl_PSI_COGER.Name = "lbl_PSI_COGER"
        Me.lbl_PSI_COGER.Size = New System.Drawing.Size(24, 13)
        Me.lbl_PSI_COGER.TabIndex = 116
        Me.lbl_PSI_COGER.Text = "PSI"
        '
        'lbl_PSI_PON_A
        '
        Me.lbl_PSI_PON_A.AutoSize = True
        Me.lbl_PSI_PON_A.Location = New System.Drawing.Point(52, 294)
        Me.lbl_PSI_PON_A.Name = "lbl_PSI_PON_A"
        Me.lbl_PSI_PON_A.Size = New System.Drawing.Size(24, 13)
        Me.lbl_PSI_PON_A.TabIndex = 115
        Me.lbl_PSI_PON_A.Text = "PSI"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(298, 291)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(663, 20)
        Me.TextBox1.TabIndex = 114
        '
        'lbl_PSI_PON_A_
        '
        Me.lbl_PSI_PON_A_.AutoSize = True
        Me.lbl_PSI_PON_A_.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PSI_PON_A_.Location = New System.Drawing.Point(4, 294)
        Me.lbl_PSI_PON_A_.Name = "lbl_PSI_PON_A_"
        Me.lbl_PSI_PON_A_.Size = New System.Drawing.Size(44, 13)
        Me.lbl_PSI_PON_A_.TabIndex = 113
        Me.lbl_PSI_PON_A_.Text = "Pon a:"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(295, 275)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(53, 13)
        Me.Label68.TabIndex = 112
        Me.Label68.Text = "Escribe:"
        '
        'txt_PSI_INSTEAD_ESCRIBE_COGER_A
        '
        Me.txt_PSI_INSTEAD_ESCRIBE_COGER_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_PSI_INSTEAD_ESCRIBE_COGER_A.Location = New System.Drawing.Point(166, 209)
        Me.txt_PSI_INSTEAD_ESCRIBE_COGER_A.Name = "txt_PSI_INSTEAD_ESCRIBE_COGER_A"
        Me.txt_PSI_INSTEAD_ESCRIBE_COGER_A.Size = New System.Drawing.Size(611, 20)
        Me.txt_PSI_INSTEAD_ESCRIBE_COGER_A.TabIndex = 111
        '
        'lbl_PSI_INSTEAD_COGER_A
        '
        Me.lbl_PSI_INSTEAD_COGER_A.AutoSize = True
        Me.lbl_PSI_INSTEAD_COGER_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PSI_INSTEAD_COGER_A.Location = New System.Drawing.Point(3, 212)
        Me.lbl_PSI_INSTEAD_COGER_A.Name = "lbl_PSI_INSTEAD_COGER_A"
        Me.lbl_PSI_INSTEAD_COGER_A.Size = New System.Drawing.Size(55, 13)
        Me.lbl_PSI_INSTEAD_COGER_A.TabIndex = 110
        Me.lbl_PSI_INSTEAD_COGER_A.Text = "Coger a:"
        '
        'lbl_PSI_INSTEAD_ESCRIBE
        '
        Me.lbl_PSI_INSTEAD_ESCRIBE.AutoSize = True
        Me.lbl_PSI_INSTEAD_ESCRIBE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PSI_INSTEAD_ESCRIBE.Location = New System.Drawing.Point(163, 195)
        Me.lbl_PSI_INSTEAD_ESCRIBE.Name = "lbl_PSI_INSTEAD_ESCRIBE"
        Me.lbl_PSI_INSTEAD_ESCRIBE.Size = New System.Drawing.Size(53, 13)
        Me.lbl_PSI_INSTEAD_ESCRIBE.TabIndex = 109
        Me.lbl_PSI_INSTEAD_ESCRIBE.Text = "Escribe:"
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox7.Location = New System.Drawing.Point(794, 43)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(111, 17)
        Me.CheckBox7.TabIndex = 108
        Me.CheckBox7.Text = "El PSI lo coge."
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(77, 615)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(24, 13)
        Me.Label143.TabIndex = 107
        Me.Label143.Text = "PSI"
        '
        'TextBox55
        '
        Me.TextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(168, 612)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(795, 20)
        Me.TextBox55.TabIndex = 106
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(5, 615)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(55, 13)
        Me.Label144.TabIndex = 105
        Me.Label144.Text = "Huele a:"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(165, 597)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(53, 13)
        Me.Label145.TabIndex = 104
        Me.Label145.Text = "Escribe:"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(77, 577)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(24, 13)
        Me.Label140.TabIndex = 103
        Me.Label140.Text = "PSI"
        '
        'TextBox40
        '
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(167, 574)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(795, 20)
        Me.TextBox40.TabIndex = 102
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(5, 577)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(63, 13)
        Me.Label141.TabIndex = 101
        Me.Label141.Text = "Empuja a:"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(164, 559)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(53, 13)
        Me.Label142.TabIndex = 100
        Me.Label142.Text = "Escribe:"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(75, 540)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(24, 13)
        Me.Label137.TabIndex = 99
        Me.Label137.Text = "PSI"
        '
        'TextBox39
        '
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(165, 537)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(795, 20)
        Me.TextBox39.TabIndex = 98
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(5, 540)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(50, 13)
        Me.Label138.TabIndex = 97
        Me.Label138.Text = "Besa a:"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(162, 522)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(53, 13)
        Me.Label139.TabIndex = 96
        Me.Label139.Text = "Escribe:"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(76, 499)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(24, 13)
        Me.Label134.TabIndex = 95
        Me.Label134.Text = "PSI"
        '
        'TextBox38
        '
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(166, 496)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(795, 20)
        Me.TextBox38.TabIndex = 94
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(5, 499)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(55, 13)
        Me.Label135.TabIndex = 93
        Me.Label135.Text = "Ataca a:"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(163, 481)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(53, 13)
        Me.Label136.TabIndex = 92
        Me.Label136.Text = "Escribe:"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(195, 123)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(14, 13)
        Me.Label116.TabIndex = 91
        Me.Label116.Text = "a"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(4, 123)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(45, 13)
        Me.Label117.TabIndex = 90
        Me.Label117.Text = "Lanzar"
        '
        'txt_PSI_OBJETO_QUE_SE_LE_LANZA
        '
        Me.txt_PSI_OBJETO_QUE_SE_LE_LANZA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_PSI_OBJETO_QUE_SE_LE_LANZA.Location = New System.Drawing.Point(63, 120)
        Me.txt_PSI_OBJETO_QUE_SE_LE_LANZA.Name = "txt_PSI_OBJETO_QUE_SE_LE_LANZA"
        Me.txt_PSI_OBJETO_QUE_SE_LE_LANZA.Size = New System.Drawing.Size(126, 20)
        Me.txt_PSI_OBJETO_QUE_SE_LE_LANZA.TabIndex = 89
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(60, 107)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(48, 13)
        Me.Label118.TabIndex = 88
        Me.Label118.Text = "Objeto:"
        '
        'lbl_PSI_LANZAR_OBJETO
        '
        Me.lbl_PSI_LANZAR_OBJETO.AutoSize = True
        Me.lbl_PSI_LANZAR_OBJETO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PSI_LANZAR_OBJETO.Location = New System.Drawing.Point(207, 123)
        Me.lbl_PSI_LANZAR_OBJETO.Name = "lbl_PSI_LANZAR_OBJETO"
        Me.lbl_PSI_LANZAR_OBJETO.Size = New System.Drawing.Size(27, 13)
        Me.lbl_PSI_LANZAR_OBJETO.TabIndex = 87
        Me.lbl_PSI_LANZAR_OBJETO.Text = "PSI"
        '
        'txt_PSI_ESCRIBE_LANZAR_OBJETO
        '
        Me.txt_PSI_ESCRIBE_LANZAR_OBJETO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_PSI_ESCRIBE_LANZAR_OBJETO.Location = New System.Drawing.Point(299, 120)
        Me.txt_PSI_ESCRIBE_LANZAR_OBJETO.Name = "txt_PSI_ESCRIBE_LANZAR_OBJETO"
        Me.txt_PSI_ESCRIBE_LANZAR_OBJETO.Size = New System.Drawing.Size(479, 20)
        Me.txt_PSI_ESCRIBE_LANZAR_OBJETO.TabIndex = 86
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(296, 104)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(53, 13)
        Me.Label133.TabIndex = 85
        Me.Label133.Text = "Escribe:"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(194, 47)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(14, 13)
        Me.Label122.TabIndex = 84
        Me.Label122.Text = "a"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(3, 47)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(31, 13)
        Me.Label123.TabIndex = 83
        Me.Label123.Text = "Dar:"
        '
        'txt_PSI_OBJETO_QUE_SE_LE_DA
        '
        Me.txt_PSI_OBJETO_QUE_SE_LE_DA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_PSI_OBJETO_QUE_SE_LE_DA.Location = New System.Drawing.Point(62, 44)
        Me.txt_PSI_OBJETO_QUE_SE_LE_DA.Name = "txt_PSI_OBJETO_QUE_SE_LE_DA"
        Me.txt_PSI_OBJETO_QUE_SE_LE_DA.Size = New System.Drawing.Size(126, 20)
        Me.txt_PSI_OBJETO_QUE_SE_LE_DA.TabIndex = 82
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(59, 31)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(48, 13)
        Me.Label124.TabIndex = 81
        Me.Label124.Text = "Objeto:"
        '
        'lbl_PSI_DAR_OBJETO
        '
        Me.lbl_PSI_DAR_OBJETO.AutoSize = True
        Me.lbl_PSI_DAR_OBJETO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PSI_DAR_OBJETO.Location = New System.Drawing.Point(207, 47)
        Me.lbl_PSI_DAR_OBJETO.Name = "lbl_PSI_DAR_OBJETO"
        Me.lbl_PSI_DAR_OBJETO.Size = New System.Drawing.Size(27, 13)
        Me.lbl_PSI_DAR_OBJETO.TabIndex = 80
        Me.lbl_PSI_DAR_OBJETO.Text = "PSI"
        '
        'txt_PSI_ESCRIBE_DAR_OBJETO
        '
        Me.txt_PSI_ESCRIBE_DAR_OBJETO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_PSI_ESCRIBE_DAR_OBJETO.Location = New System.Drawing.Point(298, 44)
        Me.txt_PSI_ESCRIBE_DAR_OBJETO.Name = "txt_PSI_ESCRIBE_DAR_OBJETO"
        Me.txt_PSI_ESCRIBE_DAR_OBJETO.Size = New System.Drawing.Size(479, 20)
        Me.txt_PSI_ESCRIBE_DAR_OBJETO.TabIndex = 79
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(295, 28)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(53, 13)
        Me.Label132.TabIndex = 78
        Me.Label132.Text = "Escribe:"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(194, 84)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(14, 13)
        Me.Label131.TabIndex = 77
        Me.Label131.Text = "a"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(75, 457)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(24, 13)
        Me.Label113.TabIndex = 70
        Me.Label113.Text = "PSI"
        '
        'TextBox30
        '
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(165, 454)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(795, 20)
        Me.TextBox30.TabIndex = 69
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(5, 457)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(76, 13)
        Me.Label114.TabIndex = 68
        Me.Label114.Text = "Despierta a:"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(162, 439)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(53, 13)
        Me.Label115.TabIndex = 67
        Me.Label115.Text = "Escribe:"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(3, 84)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(53, 13)
        Me.Label129.TabIndex = 66
        Me.Label129.Text = "Mostrar:"
        '
        'txt_PSI_OBJETO_QUE_SE_LE_MUESTRA
        '
        Me.txt_PSI_OBJETO_QUE_SE_LE_MUESTRA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_PSI_OBJETO_QUE_SE_LE_MUESTRA.Location = New System.Drawing.Point(62, 81)
        Me.txt_PSI_OBJETO_QUE_SE_LE_MUESTRA.Name = "txt_PSI_OBJETO_QUE_SE_LE_MUESTRA"
        Me.txt_PSI_OBJETO_QUE_SE_LE_MUESTRA.Size = New System.Drawing.Size(126, 20)
        Me.txt_PSI_OBJETO_QUE_SE_LE_MUESTRA.TabIndex = 65
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(59, 68)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(48, 13)
        Me.Label126.TabIndex = 64
        Me.Label126.Text = "Objeto:"
        '
        'lbl_PSI_MOSTRAR_OBJETO
        '
        Me.lbl_PSI_MOSTRAR_OBJETO.AutoSize = True
        Me.lbl_PSI_MOSTRAR_OBJETO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PSI_MOSTRAR_OBJETO.Location = New System.Drawing.Point(207, 84)
        Me.lbl_PSI_MOSTRAR_OBJETO.Name = "lbl_PSI_MOSTRAR_OBJETO"
        Me.lbl_PSI_MOSTRAR_OBJETO.Size = New System.Drawing.Size(27, 13)
        Me.lbl_PSI_MOSTRAR_OBJETO.TabIndex = 63
        Me.lbl_PSI_MOSTRAR_OBJETO.Text = "PSI"
        '
        'txt_PSI_ESCRIBE_MOSTRAR_OBJETO
        '
        Me.txt_PSI_ESCRIBE_MOSTRAR_OBJETO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_PSI_ESCRIBE_MOSTRAR_OBJETO.Location = New System.Drawing.Point(298, 81)
        Me.txt_PSI_ESCRIBE_MOSTRAR_OBJETO.Name = "txt_PSI_ESCRIBE_MOSTRAR_OBJETO"
        Me.txt_PSI_ESCRIBE_MOSTRAR_OBJETO.Size = New System.Drawing.Size(479, 20)
        Me.txt_PSI_ESCRIBE_MOSTRAR_OBJETO.TabIndex = 62
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(295, 65)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(53, 13)
        Me.Label128.TabIndex = 61
        Me.Label128.Text = "Escribe:"
        '
        'chk_PSI_DAR_OBJETO
        '
        Me.chk_PSI_DAR_OBJETO.AutoSize = True
        Me.chk_PSI_DAR_OBJETO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_PSI_DAR_OBJETO.Location = New System.Drawing.Point(794, 84)
        Me.chk_PSI_DAR_OBJETO.Name = "chk_PSI_DAR_OBJETO"
        Me.chk_PSI_DAR_OBJETO.Size = New System.Drawing.Size(111, 17)
        Me.chk_PSI_DAR_OBJETO.TabIndex = 60
        Me.chk_PSI_DAR_OBJETO.Text = "El PSI lo coge."
        Me.chk_PSI_DAR_OBJETO.UseVisualStyleBackColor = True
        '
        'chk_PSI_COGERLO
        '
        Me.chk_PSI_COGERLO.AutoSize = True
        Me.chk_PSI_COGERLO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_PSI_COGERLO.Location = New System.Drawing.Point(794, 212)
        Me.chk_PSI_COGERLO.Name = "chk_PSI_COGERLO"
        Me.chk_PSI_COGERLO.Size = New System.Drawing.Size(166, 17)
        Me.chk_PSI_COGERLO.TabIndex = 11
        Me.chk_PSI_COGERLO.Text = "Marcado se coge al PSI."
        Me.chk_PSI_COGERLO.UseVisualStyleBackColor = True
        '
        'lbl_PSI_INSTEAD_EN_LUGAR_DE
        '
        Me.lbl_PSI_INSTEAD_EN_LUGAR_DE.AutoSize = True
        Me.lbl_PSI_INSTEAD_EN_LUGAR_DE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PSI_INSTEAD_EN_LUGAR_DE.Location = New System.Drawing.Point(439, 12)
        Me.lbl_PSI_INSTEAD_EN_LUGAR_DE.Name = "lbl_PSI_INSTEAD_EN_LUGAR_DE"
        Me.lbl_PSI_INSTEAD_EN_LUGAR_DE.Size = New System.Drawing.Size(80, 13)
        Me.lbl_PSI_INSTEAD_EN_LUGAR_DE.TabIndex = 7
        Me.lbl_PSI_INSTEAD_EN_LUGAR_DE.Text = "En Lugar de:"
        '
        'TabMAPA
        '
        Me.TabMAPA.Controls.Add(Me.CheckBox5)
        Me.TabMAPA.Controls.Add(Me.GroupBox17)
        Me.TabMAPA.Controls.Add(Me.GroupBox16)
        Me.TabMAPA.Controls.Add(Me.GroupBox15)
        Me.TabMAPA.Controls.Add(Me.GroupBox14)
        Me.TabMAPA.Controls.Add(Me.GroupBox10)
        Me.TabMAPA.Controls.Add(Me.Label73)
        Me.TabMAPA.Controls.Add(Me.gbx_TITULO_DEL_MAPA)
        Me.TabMAPA.Controls.Add(Me.lbl_FUENTE_MAPA)
        Me.TabMAPA.Controls.Add(Me.btn_FUENTE_MAPA)
        Me.TabMAPA.Controls.Add(Me.btn_VER_TEXTO_MAPA)
        Me.TabMAPA.Location = New System.Drawing.Point(4, 25)
        Me.TabMAPA.Name = "TabMAPA"
        Me.TabMAPA.Size = New System.Drawing.Size(1047, 694)
        Me.TabMAPA.TabIndex = 4
        Me.TabMAPA.Text = "Mapa"
        Me.TabMAPA.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(372, 12)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(141, 17)
        Me.CheckBox5.TabIndex = 19
        Me.CheckBox5.Text = "Recuadro del Mapa:"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label88)
        Me.GroupBox17.Controls.Add(Me.TextBox19)
        Me.GroupBox17.Controls.Add(Me.GroupBox18)
        Me.GroupBox17.Controls.Add(Me.Label85)
        Me.GroupBox17.Controls.Add(Me.ComboBox17)
        Me.GroupBox17.Controls.Add(Me.Label89)
        Me.GroupBox17.Controls.Add(Me.TextBox20)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.Location = New System.Drawing.Point(3, 341)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(775, 287)
        Me.GroupBox17.TabIndex = 18
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "LOCALIDADES"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(429, 35)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(96, 13)
        Me.Label88.TabIndex = 26
        Me.Label88.Text = "Desplazamiento"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(531, 32)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(41, 20)
        Me.TextBox19.TabIndex = 25
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label98)
        Me.GroupBox18.Controls.Add(Me.ComboBox20)
        Me.GroupBox18.Controls.Add(Me.Label97)
        Me.GroupBox18.Controls.Add(Me.TextBox25)
        Me.GroupBox18.Controls.Add(Me.Label96)
        Me.GroupBox18.Controls.Add(Me.ComboBox19)
        Me.GroupBox18.Controls.Add(Me.CheckBox4)
        Me.GroupBox18.Controls.Add(Me.Label95)
        Me.GroupBox18.Controls.Add(Me.TextBox24)
        Me.GroupBox18.Controls.Add(Me.Label94)
        Me.GroupBox18.Controls.Add(Me.TextBox23)
        Me.GroupBox18.Controls.Add(Me.Label91)
        Me.GroupBox18.Controls.Add(Me.ComboBox18)
        Me.GroupBox18.Controls.Add(Me.Label92)
        Me.GroupBox18.Controls.Add(Me.Button5)
        Me.GroupBox18.Controls.Add(Me.Label93)
        Me.GroupBox18.Controls.Add(Me.TextBox22)
        Me.GroupBox18.Controls.Add(Me.Label90)
        Me.GroupBox18.Controls.Add(Me.TextBox21)
        Me.GroupBox18.Location = New System.Drawing.Point(6, 79)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(763, 208)
        Me.GroupBox18.TabIndex = 16
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "LOCALIDAD INDIVIDUAL"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(15, 143)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(45, 13)
        Me.Label98.TabIndex = 42
        Me.Label98.Text = "Forma:"
        '
        'ComboBox20
        '
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"Circulo", "Cuadrado", "Rectángulo"})
        Me.ComboBox20.Location = New System.Drawing.Point(18, 159)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(189, 21)
        Me.ComboBox20.TabIndex = 40
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(550, 105)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(131, 13)
        Me.Label97.TabIndex = 39
        Me.Label97.Text = "Espesor del recuadro:"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(698, 100)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(41, 20)
        Me.TextBox25.TabIndex = 38
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(270, 86)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(120, 13)
        Me.Label96.TabIndex = 37
        Me.Label96.Text = "Color del Recuadro:"
        '
        'ComboBox19
        '
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"Azul Alicia", "Blanco Antiguo", "Agua", "Aguamarina", "Azul", "Beige", "Bisque", "Negro", "Almendra blanqueado""", "Azul", "Azul Violet", "Marrón", "Madera corpulenta", "Cadete Azul", "Chartreuse", "Chocolate", "Coral", "Aciano Azul", "Barba de Maíz", "Crimson", "Cyan", "Azul Oscuro", "Cyan Oscuro", "Vara de Oro Oscuro", "Gris oscuro", "Verde Oscuro", "Kaki Oscuro", "Magenta Oscuro", "Verde Oliva Oscuro", "Naranja Oscuro", "Orquídea Oscuro", "Rojo Oscuro", "Salmón Oscuro", "Verde Mar oscuro", "Azul Pizarra oscuro", "Gris Pizarra Oscuro", "Turquesa Oscuro", "Violeta Oscuro", "Rosa Profundo", "Cielo azul", "Gris Delgado", "Azul Dodger", "Feldespato", "Ladrillo de Fuego", "Flores Blancas", "Bosque Verde", "Fucsia", "Gainsboro", "Fantasma Blanco", "Oro", "Vara de Oro", "Gris", "Verde", "Amarillo Verde", "Luna de Miel", "Rosa Caliente", "Rojo de la India", "Indigo", "Marfil", "Caqui", "Lavanda", "Rubor de Lavanda", "Verde Césped", "Chifón de limón", "Luz Azul", "Coral de Luz", "Cyan Ligero", "Luz Amarillo Vara de Oro", "Gris claro", "Luz Verde", "Luz de color rosa""", "Salmón Luz""", "Luz Verde Mar", "Cielo Azul", "Azul Pizarra Claro""", "Pizarra Gris", "Acero Azul", "Luz Amarilla", "Cal", "Verde lima", "Lino", "Magenta", "Granate", "Aguamarina Medio", "Azul Medio", "Orquídeas Medio", "Purpura Medio", "Verde Mar Medio", "Azul Pizarra Medio", "Verde Primavera Medio", "Turquesa Medio", "Rojo Violeta Medio", "Azul Medianoche", "Crema Casa de la Moneda ", "Rosa Brumoso", "Mocasín", "Blanco Navajo White", "Marina", "Encaje Antiguo", "Oliva", "Oliva Monótono", "Naranja", "Rojo Naranja", "Orquídea", "Vara de oro pálido", "Verde pálido", "Turquesa pálido", "Rojo violeta pálido", "Papaya Látigo", "Puff de Albaricoque", "Perú", "Rosa", "Ciruelo", "Polvo Azul", "Púrpura", "Rojo", "Rosa Marrón", "Azul Real", "Marrón Triste", "Salmón", "Marrón Arenoso", "Verde Mar ", "Concha de Mar", "Sienna", "Plata", "Cielo Azulado", "Azul Pizarra", "Gris Pizarra""", "Nieve", "Verde Primavera", "Acero Azul", "Bronceado", "Trullo", "Cardo", "Tomate", "Turquesa", "Violeta", "Rojo Violeta ", "Trigo", "Blanco", "Humo blanco", "Yellow", "Verde Amarillo"})
        Me.ComboBox19.Location = New System.Drawing.Point(273, 102)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(219, 21)
        Me.ComboBox19.TabIndex = 36
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(18, 102)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(154, 17)
        Me.CheckBox4.TabIndex = 35
        Me.CheckBox4.Text = "Recuadro de localidad"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(596, 25)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(96, 13)
        Me.Label95.TabIndex = 34
        Me.Label95.Text = "Desplazamiento"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(698, 22)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(41, 20)
        Me.TextBox24.TabIndex = 33
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(426, 25)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(56, 13)
        Me.Label94.TabIndex = 32
        Me.Label94.Text = "Longitud"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(484, 22)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(41, 20)
        Me.TextBox23.TabIndex = 31
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(366, 43)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(40, 13)
        Me.Label91.TabIndex = 30
        Me.Label91.Text = "Color:"
        '
        'ComboBox18
        '
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"Azul Alicia", "Blanco Antiguo", "Agua", "Aguamarina", "Azul", "Beige", "Bisque", "Negro", "Almendra blanqueado""", "Azul", "Azul Violet", "Marrón", "Madera corpulenta", "Cadete Azul", "Chartreuse", "Chocolate", "Coral", "Aciano Azul", "Barba de Maíz", "Crimson", "Cyan", "Azul Oscuro", "Cyan Oscuro", "Vara de Oro Oscuro", "Gris oscuro", "Verde Oscuro", "Kaki Oscuro", "Magenta Oscuro", "Verde Oliva Oscuro", "Naranja Oscuro", "Orquídea Oscuro", "Rojo Oscuro", "Salmón Oscuro", "Verde Mar oscuro", "Azul Pizarra oscuro", "Gris Pizarra Oscuro", "Turquesa Oscuro", "Violeta Oscuro", "Rosa Profundo", "Cielo azul", "Gris Delgado", "Azul Dodger", "Feldespato", "Ladrillo de Fuego", "Flores Blancas", "Bosque Verde", "Fucsia", "Gainsboro", "Fantasma Blanco", "Oro", "Vara de Oro", "Gris", "Verde", "Amarillo Verde", "Luna de Miel", "Rosa Caliente", "Rojo de la India", "Indigo", "Marfil", "Caqui", "Lavanda", "Rubor de Lavanda", "Verde Césped", "Chifón de limón", "Luz Azul", "Coral de Luz", "Cyan Ligero", "Luz Amarillo Vara de Oro", "Gris claro", "Luz Verde", "Luz de color rosa""", "Salmón Luz""", "Luz Verde Mar", "Cielo Azul", "Azul Pizarra Claro""", "Pizarra Gris", "Acero Azul", "Luz Amarilla", "Cal", "Verde lima", "Lino", "Magenta", "Granate", "Aguamarina Medio", "Azul Medio", "Orquídeas Medio", "Purpura Medio", "Verde Mar Medio", "Azul Pizarra Medio", "Verde Primavera Medio", "Turquesa Medio", "Rojo Violeta Medio", "Azul Medianoche", "Crema Casa de la Moneda ", "Rosa Brumoso", "Mocasín", "Blanco Navajo White", "Marina", "Encaje Antiguo", "Oliva", "Oliva Monótono", "Naranja", "Rojo Naranja", "Orquídea", "Vara de oro pálido", "Verde pálido", "Turquesa pálido", "Rojo violeta pálido", "Papaya Látigo", "Puff de Albaricoque", "Perú", "Rosa", "Ciruelo", "Polvo Azul", "Púrpura", "Rojo", "Rosa Marrón", "Azul Real", "Marrón Triste", "Salmón", "Marrón Arenoso", "Verde Mar ", "Concha de Mar", "Sienna", "Plata", "Cielo Azulado", "Azul Pizarra", "Gris Pizarra""", "Nieve", "Verde Primavera", "Acero Azul", "Bronceado", "Trullo", "Cardo", "Tomate", "Turquesa", "Violeta", "Rojo Violeta ", "Trigo", "Blanco", "Humo blanco", "Yellow", "Verde Amarillo"})
        Me.ComboBox18.Location = New System.Drawing.Point(369, 59)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(219, 21)
        Me.ComboBox18.TabIndex = 29
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(99, 62)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(32, 13)
        Me.Label92.TabIndex = 28
        Me.Label92.Text = "Arial"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(18, 57)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 27
        Me.Button5.Text = "Fuente"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(245, 25)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(52, 13)
        Me.Label93.TabIndex = 26
        Me.Label93.Text = "Tamaño"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(303, 22)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(41, 20)
        Me.TextBox22.TabIndex = 25
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(15, 25)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(50, 13)
        Me.Label90.TabIndex = 24
        Me.Label90.Text = "Nombre"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(84, 22)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(137, 20)
        Me.TextBox21.TabIndex = 23
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(135, 35)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(40, 13)
        Me.Label85.TabIndex = 13
        Me.Label85.Text = "Color:"
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
    End Sub

End Class
