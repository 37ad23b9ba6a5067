Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents cbo_SW As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_E As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_W As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_NE As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_N As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_NW As System.Windows.Forms.ComboBox
    Friend WithEvents btn_NE As System.Windows.Forms.Button
    Friend WithEvents btn_N As System.Windows.Forms.Button
    Friend WithEvents btn_SE As System.Windows.Forms.Button
    Friend WithEvents btn_S As System.Windows.Forms.Button
    Friend WithEvents btn_SW As System.Windows.Forms.Button
    Friend WithEvents btn_E As System.Windows.Forms.Button
    Friend WithEvents btn_W As System.Windows.Forms.Button
    Friend WithEvents btn_SA As System.Windows.Forms.Button
    Friend WithEvents btn_BA As System.Windows.Forms.Button
    Friend WithEvents btn_SU As System.Windows.Forms.Button
    Friend WithEvents btn_EN As System.Windows.Forms.Button
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents lbl_NRO_DE_TOPICO_EN_BD As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rtxt_RESPUESTAS_PREDEFINIDAS As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_TOPICO_RESPUESTA_PREDEFINIDA As System.Windows.Forms.TextBox
    Friend WithEvents TvwTopicoPredefinidos As System.Windows.Forms.TreeView
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents lbl_RUTA_DEL_GRAFICO_INICIO As System.Windows.Forms.Label
    Friend WithEvents bto_ELIMINAR_GRAFICO_INICIO As System.Windows.Forms.Button
    Friend WithEvents PictureBox_GRAFICO_INICIO As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_ASOCIAR_GRAFICO_INICIO As System.Windows.Forms.Label
    Friend WithEvents OrdenarAlfabéticamenteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuscarLocalidadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuscarLocalidadToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
