Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DarFormatoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DarFormatoToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents txt_PSI_TOPICOS_TABULADOS As System.Windows.Forms.TextBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents txt_PSI_RESP_PREDEFINIDAS As System.Windows.Forms.TextBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents txt_PSIS_INSTEAD As System.Windows.Forms.TextBox
    Friend WithEvents btn_ELIMINAR_TOPICOS As System.Windows.Forms.Button
    Friend WithEvents pbox_PSI_TOPICOS_Y_RESPUESTAS As System.Windows.Forms.PictureBox
    Friend WithEvents lsb_PSIS_RESPUESTA As System.Windows.Forms.ListBox
    Friend WithEvents btn_AÑADIR_TOPICOS As System.Windows.Forms.Button
    Friend WithEvents lsb_PSIS_TOPICO As System.Windows.Forms.ListBox
    Friend WithEvents TabPagePSI_RESPUESTAS_ALEATORIAS As System.Windows.Forms.TabPage
    Friend WithEvents btn_ELIMINAR_RESPUESTA_ALEATORIA As System.Windows.Forms.Button
    Friend WithEvents btn_AÑADIR_RESPUESTA_ALEATORIA As System.Windows.Forms.Button
    Friend WithEvents btn_ELIMINAR_PRE_RESPUESTA_ALEATORIA As System.Windows.Forms.Button
    Friend WithEvents btn_AÑADIR_PRE_RESPUESTA_ALEATORIA As System.Windows.Forms.Button
    Friend WithEvents PictureBoxPSIS_RESPUESTAS_ALEATORIAS As System.Windows.Forms.PictureBox
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents txt_PSI_PRE_RESPUESTAS_ALEATORIAS As System.Windows.Forms.TextBox
    Friend WithEvents lsb_RESPUESTAS_ALEATORIAS As System.Windows.Forms.ListBox
    Friend WithEvents lsb_PRE_RESPUESTAS_ALEATORIAS As System.Windows.Forms.ListBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents txt_LOCALIDADES_NOMBRE_IMPRESO As System.Windows.Forms.TextBox
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents cbo_SALIR As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_BAJAR As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_SUBIR As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_ENTRAR As System.Windows.Forms.ComboBox
    Friend WithEvents btn_NW As System.Windows.Forms.Button
    Friend WithEvents cbo_SE As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_S As System.Windows.Forms.ComboBox

End Class
