' Declares the designer-side half of the main window: its controls, menus, grids and tab pages,
' plus state shared as public fields and the SQL used to load three tables. Fields marked
' WithEvents let Handles clauses in the class wire to their events, and assigning a new object to
' such a field moves those handlers to it. Data comes in by two routes: the typed JhinformDataSet
' with TABLATableAdapter and TABLABindingSource, and plain OleDb objects (dbConnection and three
' data adapters) paired with the three SELECT constants. No reference field here is created in its
' declaration, so each stays Nothing until something assigns it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' BindingSource between TABLA data and bound controls; until its DataSource is set, controls
    ''' bound through it show nothing.
    ''' </summary>
    Friend WithEvents TABLABindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Typed adapter from the JhinformDataSetTableAdapters namespace, whose Fill-style methods load
    ''' the TABLA table of JhinformDataSet rather than going through dbConnection.
    ''' </summary>
    Friend WithEvents TABLATableAdapter As SYDEZA.JhinformDataSetTableAdapters.TABLATableAdapter
    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Numbered controls (TextBoxN, LabelN, ComboBoxN, CheckBoxN, ButtonN, GroupBoxN) carry no
    ''' meaning in their names, so their role is only visible from what text or handlers are
    ''' attached to them.
    ''' </summary>
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    ''' <summary>
    ''' Holds the minimum map width as free text; a TextBox does no numeric checking, so any number
    ''' read from it must be parsed and the failure case handled.
    ''' </summary>
    Friend WithEvents txt_ANCHURA_MINIMA_MAPA As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ToolTip component that supplies hover text for other controls through its SetToolTip
    ''' association, not through a property on each control.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lbl_ANCHURA_MÍNIMA_DEL_MAPA As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents TabORTOGRAFÍA As System.Windows.Forms.TabPage
    Friend WithEvents btn_FILTRAR As System.Windows.Forms.Button
    Friend WithEvents lbl_TEXTO_FUENTE_FILTRADO As System.Windows.Forms.Label
    Friend WithEvents lbl_TEXTO_FUENTE_ORIGINAL As System.Windows.Forms.Label
    ''' <summary>
    ''' Holds the filtered result; it sits beside rtxt_TEXTO_FUENTE_ORIGINAL so the two texts can be
    ''' compared side by side.
    ''' </summary>
    Friend WithEvents rtxt_TEXTO_FUENTE_FILTRADO As System.Windows.Forms.RichTextBox
    Friend WithEvents rtxt_TEXTO_FUENTE_ORIGINAL As System.Windows.Forms.RichTextBox
    Friend WithEvents MenuStripOrtografia As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' Context menu for the original text box, with cut, copy, paste and select-all entries split
    ''' by separators.
    ''' </summary>
    Friend WithEvents ContextMenuStripOrtografiaOriginal As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CortarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopiarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PegarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SeleccionarTodoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Second context menu for the filtered text box; its items mirror the original's menu but are
    ''' separate objects with their own Click events.
    ''' </summary>
    Friend WithEvents ContextMenuStripFiltrado As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FiltrarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Declared as a ToolStripSeparator despite its MenuItem-style name, so it has no Click event
    ''' and only draws a divider.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FiltrarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPSIs As System.Windows.Forms.TabPage
    Friend WithEvents TabControlPSIS As System.Windows.Forms.TabControl
    Friend WithEvents TabPagePSI_PROPIEDADES As System.Windows.Forms.TabPage
    Friend WithEvents btn_PSIS_Sinonimos As System.Windows.Forms.Button
    ''' <summary>
    ''' Declared as a Label despite its txt prefix, so the user cannot type into it.
    ''' </summary>
    Friend WithEvents txt_PRERESPUESTAS_ALEATORIAS_PSIs As System.Windows.Forms.Label
    Friend WithEvents txt_PSI_DESCRIPCION_INICIAL As System.Windows.Forms.TextBox
    Friend WithEvents lbl_PSI_DESCRIPCION_INICIAL As System.Windows.Forms.Label
    Friend WithEvents txt_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO As System.Windows.Forms.TextBox
    Friend WithEvents lbl_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO As System.Windows.Forms.Label
    Friend WithEvents lbl_PSI_APARIENCIA_INICIAL As System.Windows.Forms.Label
    Friend WithEvents txt_PSI_APARIENCIA_INICIAL As System.Windows.Forms.TextBox
    Friend WithEvents lbl_PSI_NOMBRE_IMPRESO As System.Windows.Forms.Label
    Friend WithEvents txt_PSI_NOMBRE_IMPRESO As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RadioButtons are mutually exclusive only among buttons that share the same parent container,
    ''' so these three exclude each other only if they sit together.
    ''' </summary>
    Friend WithEvents rbt_Animal As System.Windows.Forms.RadioButton
    Friend WithEvents rbt_Mujer As System.Windows.Forms.RadioButton
    Friend WithEvents rbt_Hombre As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_Nombre_Psi As System.Windows.Forms.Label
    Friend WithEvents txt_Nombre_PSI As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Grid with a single text column (DataGridViewTextBoxColumn1); a DataGridView shows an extra
    ''' new-row line while AllowUserToAddRows is true, and code walking its Rows must skip that row.
    ''' </summary>
    Friend WithEvents datagrid_PRERESPUESTAS_ALEATORIAS_PSIs As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Companion grid to the pre-answers grid, also with one text column
    ''' (DataGridViewTextBoxColumn2).
    ''' </summary>
    Friend WithEvents datagrid_RESPUESTAS_ALEATORIAS_PSIs As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lbl_RESPUESTAS_ALEATORIAS As System.Windows.Forms.Label
    Friend WithEvents lbl_LOCALIZACIÓN_PSI As System.Windows.Forms.Label
    Friend WithEvents btn_PSIS_VER_TEXTO As System.Windows.Forms.Button
    Friend WithEvents TabPagePSI_RESPUESTAS_PREDEFINIDAS As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Grid for predefined answers, kept separate from datagrid_RESPUESTAS_PSIs, whose column is
    ''' named Topic.
    ''' </summary>
    Friend WithEvents DataGrid_PSIS_RESPUESTAS_PREDEFINIDAS As System.Windows.Forms.DataGridView
    Friend WithEvents lbl_RESPUESTAS_PREDEFINIDAS_PARA_TOPICOS_TABULADOS As System.Windows.Forms.Label
    Friend WithEvents lstbox_OBJETOS As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Progress bar sized by its Minimum and Maximum; setting Value outside that range raises an
    ''' exception, so a loop that drives it must keep within the item count.
    ''' </summary>
    Friend WithEvents ProgressBarFiltrarListado As System.Windows.Forms.ProgressBar
    Friend WithEvents lst_PSIS As System.Windows.Forms.ListBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Typed DataSet instance that TABLATableAdapter fills and TABLABindingSource can point at;
    ''' this object holds the in-memory rows, not the database.
    ''' </summary>
    Friend WithEvents JhinformDataSet As SYDEZA.JhinformDataSet
    Friend WithEvents TabPagePSI_RESPUESTAS_A_TOPICOS As System.Windows.Forms.TabPage
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents datagrid_RESPUESTAS_PSIs As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Column of datagrid_RESPUESTAS_PSIs; its Name, not its header text, is the key for
    ''' Cells("Topic") lookups.
    ''' </summary>
    Friend WithEvents Topic As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents txt_PSI_OBJETO_QUE_SE_LE_MUESTRA As System.Windows.Forms.TextBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents lbl_PSI_MOSTRAR_OBJETO As System.Windows.Forms.Label
    Friend WithEvents txt_PSI_ESCRIBE_MOSTRAR_OBJETO As System.Windows.Forms.TextBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents chk_PSI_DAR_OBJETO As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Door-related check boxes are independent: any combination can be checked at once, so code
    ''' must decide what contradictory pairs such as open and not openable mean.
    ''' </summary>
    Friend WithEvents chk_PUERTA As System.Windows.Forms.CheckBox
    Friend WithEvents chk_OSCURA As System.Windows.Forms.CheckBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents lbl_PSI_COGER As System.Windows.Forms.Label
    Friend WithEvents lbl_PSI_PON_A As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_PSI_PON_A_ As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents txt_PSI_INSTEAD_ESCRIBE_COGER_A As System.Windows.Forms.TextBox
    Friend WithEvents lbl_PSI_INSTEAD_COGER_A As System.Windows.Forms.Label
    Friend WithEvents lbl_PSI_INSTEAD_ESCRIBE As System.Windows.Forms.Label
    Friend WithEvents btn_LOCALIDADES_GENERAR_CODIGO_INFORM As System.Windows.Forms.Button
    Friend WithEvents txt_Trama_de_la_historia As System.Windows.Forms.TextBox
    Friend WithEvents chk_PUERTA_PUESTO_EL_CERROJO As System.Windows.Forms.CheckBox
    Friend WithEvents chk_PUERTA_CON_CERROJO As System.Windows.Forms.CheckBox
    Friend WithEvents chk_PUERTA_NO_APERTURABLE As System.Windows.Forms.CheckBox
    Friend WithEvents chk_PUERTA_ABIERTA As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Combo box holding a grammatical gender choice; reading SelectedItem gives Nothing when no
    ''' entry is chosen.
    ''' </summary>
    Friend WithEvents cbo_Genero As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' ListBoxes lst_LOCALIDADES, lst_PSIS and lstbox_OBJETOS each keep their own SelectedIndex,
    ''' which is -1 when nothing is selected.
    ''' </summary>
    Friend WithEvents lst_LOCALIDADES As System.Windows.Forms.ListBox
    Friend WithEvents lbl_ID As System.Windows.Forms.Label
    Friend WithEvents txt_ID As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Tool strip whose button ToolStripButtonNUEVALOCALIDAD and the context item
    ''' CrearNuevaLocalidadToolStripMenuItem are separate objects; each needs its own handler or a
    ''' shared Handles list.
    ''' </summary>
    Friend WithEvents ToolStripLOCALIDADES As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonNUEVALOCALIDAD As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenuStripLOCALIDADES As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CrearNuevaLocalidadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComandosDeTesteoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabSONIDOS As System.Windows.Forms.TabPage

    ''' <summary>
    ''' Public String fields like this start as Nothing, not an empty string, until assigned, so
    ''' comparisons should allow for Nothing.
    ''' </summary>
    Public DataGridQueLlamaARespuestas As String

    ''' <summary>
    ''' Name and path of the Jhi file are kept apart, so a full path has to be built from both.
    ''' </summary>
    Public NombreFicheroJhi As String
    Public RutaFicheroJhi As String

    ''' <summary>
    ''' Connection string text; dbConnection does not read it by itself, it must be passed when the
    ''' connection is built.
    ''' </summary>
    Public CadenaConexion As String

    Public Propiedades_del_Objeto As String


    ''' <summary>
    ''' Single OleDb connection for the three data adapters; an adapter's Fill opens a closed
    ''' connection and closes it again afterwards, but leaves an already open one open.
    ''' </summary>
    Public dbConnection As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Keeps a combo's previous value so a change can be compared with, or reverted to, what was
    ''' shown before.
    ''' </summary>
    Public ValorAnteriorDelCombo As String

    Public Boton_Picado As String
    Public TipoLlamadaAñadirTopicosYRespuestas As String

    'Instanciar Dataadapters y DataTables necesarios
    Public DataAdapterInicio As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Adapters are Nothing until built; each pairs with the SELECT constant of its table and with
    ''' dbConnection.
    ''' </summary>
    Public DataAdapterLocalidades As System.Data.OleDb.OleDbDataAdapter
    Public DataAdapterObjetos As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' The only DataTable field here, filled from OBJETOS; rows for INICIO and LOCALIDADES have no
    ''' matching table field and must be held elsewhere.
    ''' </summary>
    Public DataTableObjetos As System.Data.DataTable

    ''' <summary>
    ''' Class-level Const without a modifier is Private. ORDER BY ID sorts ascending, so IDs stored
    ''' as 3, 1, 2 come back as 1, 2, 3, and SELECT * returns columns in table order.
    ''' </summary>
    Const SelectInicioByOrder As String = "SELECT * FROM INICIO ORDER BY ID"
    Const SelectLocalidadesByOrder As String = "SELECT * FROM LOCALIDADES ORDER BY ID"
    Const SelectObjetosByOrder As String = "SELECT * FROM OBJETOS ORDER BY ID"
End Class
