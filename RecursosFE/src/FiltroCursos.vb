Imports RecursosFE.ComunFE

''' <summary>
''' Filtro de cursos de las búsquedas de cursos, alumnos, docentes y alertas: cada casilla activa
''' su control, y el formulario que lo aloja lee casillas y valores para formar los parámetros.
''' </summary>
Public Class FiltroCursos
    Inherits FiltroComun

#Region "Controles"

    ''' <summary>
    ''' Each line declares a checkbox and the controls it enables. The initializers call the shared
    ''' factories of FiltroComun and run before the constructor body, so every control already
    ''' exists, with its size, when New hands it to Par. The fields are ReadOnly only as references:
    ''' the host form reads and sets Checked, Text, Value and the selections directly.
    ''' </summary>
    Public ReadOnly CheckBoxAño As New CheckBox, TextBoxAño As TextBox = Texto(50)
    Public ReadOnly CheckBoxCodigoAccion As New CheckBox, TextBoxCodigoAccion As TextBox = Texto(110)
    Public ReadOnly CheckBoxCodigoCurso As New CheckBox, TextBoxCodigoCurso As TextBox = Texto(110)
    Public ReadOnly CheckBoxDenominacion As New CheckBox, TextBoxDenominacion As TextBox = Texto(110)
    ''' <summary>
    ''' Each date range is a From picker and a To picker beside one checkbox. Par puts the second
    ''' picker 88 pixels after the first, which is its width of 85 plus the gap of 3.
    ''' </summary>
    Public ReadOnly CheckBoxFechaInicio As New CheckBox, DateTimePickerFechaInicioDesde As DateTimePicker = Fecha(), DateTimePickerFechaInicioHasta As DateTimePicker = Fecha()
    Public ReadOnly CheckBoxFechaFin As New CheckBox, DateTimePickerFechaFinDesde As DateTimePicker = Fecha(), DateTimePickerFechaFinHasta As DateTimePicker = Fecha()
    Public ReadOnly CheckBoxFechaComunicacionFTFE As New CheckBox, DateTimePickerFechaComunicacionFTFEDesde As DateTimePicker = Fecha(), DateTimePickerFechaComunicacionFTFEHasta As DateTimePicker = Fecha()
    Public ReadOnly CheckBoxFechaBonificado As New CheckBox, DateTimePickerFechaBonificadoDesde As DateTimePicker = Fecha(), DateTimePickerFechaBonificadoHasta As DateTimePicker = Fecha()
    Public ReadOnly CheckBoxBonificado As New CheckBox, ComboBoxBonificado As ComboBox = Combo(125)
    Public ReadOnly CheckBoxEntidadImpartidora As New CheckBox, ComboBoxEntidadImpartidora As ComboBox = Combo(125)
    Public ReadOnly CheckBoxDelegacion As New CheckBox, ComboBoxDelegacion As ComboBox = Combo(125)
    Public ReadOnly CheckBoxAgrupacion As New CheckBox, ComboBoxAgrupacion As ComboBox = Combo(125)
    Public ReadOnly CheckBoxTipoProducto As New CheckBox, ListBoxTipoProducto As Recursos.ListBoxI = Lista(76, 88)
    Public ReadOnly CheckBoxEstado As New CheckBox, ListBoxEstado As Recursos.ListBoxI = Lista(76, 88)
    Public ReadOnly CheckBoxModalidad As New CheckBox, ListBoxModalidad As Recursos.ListBoxI = Lista(76, 88)

#End Region

    Public Sub New()
        ' The width 928 is where the last list ends: Modalidad starts at 852 and is 76 wide. Each
        ' column starts just past the widest control of the one before. For example, the date
        ' column ends at 212 + 90 + 85 + 3 + 85 = 475, so the combo column starts at 481.
        Me.Size = New Size(928, 113)
        ' Tres columnas de pares de casilla y control, y a la derecha las tres listas.
        Par(CheckBoxAño, "Año", 3, 6, 95, TextBoxAño)
        Par(CheckBoxCodigoAccion, "Cód. acción", 3, 32, 95, TextBoxCodigoAccion)
        Par(CheckBoxCodigoCurso, "Cód. curso", 3, 58, 95, TextBoxCodigoCurso)
        Par(CheckBoxDenominacion, "Denominación", 3, 84, 95, TextBoxDenominacion)
        Par(CheckBoxFechaInicio, "F. inicio", 212, 6, 90, DateTimePickerFechaInicioDesde, DateTimePickerFechaInicioHasta)
        Par(CheckBoxFechaFin, "F. fin", 212, 32, 90, DateTimePickerFechaFinDesde, DateTimePickerFechaFinHasta)
        Par(CheckBoxFechaComunicacionFTFE, "F. com. FTFE", 212, 58, 90, DateTimePickerFechaComunicacionFTFEDesde, DateTimePickerFechaComunicacionFTFEHasta)
        Par(CheckBoxFechaBonificado, "F. bonificado", 212, 84, 90, DateTimePickerFechaBonificadoDesde, DateTimePickerFechaBonificadoHasta)
        Par(CheckBoxBonificado, "Bonificado", 481, 6, 85, ComboBoxBonificado)
        Par(CheckBoxEntidadImpartidora, "Entidad imp.", 481, 32, 85, ComboBoxEntidadImpartidora)
        Par(CheckBoxDelegacion, "Delegación", 481, 58, 85, ComboBoxDelegacion)
        Par(CheckBoxAgrupacion, "Agrupación", 481, 84, 85, ComboBoxAgrupacion)
        ' An offset of 0 makes Par put the list 20 pixels under its checkbox, at y 21, so the
        ' 88-high lists end at 109, inside the height of 113. The x steps of 79 are the list width
        ' plus the gap of 3.
        Par(CheckBoxTipoProducto, "Producto", 694, 1, 0, ListBoxTipoProducto)
        Par(CheckBoxEstado, "Estado", 773, 1, 0, ListBoxEstado)
        Par(CheckBoxModalidad, "Modalidad", 852, 1, 0, ListBoxModalidad)
    End Sub

    ''' <summary>
    ''' Runs once from OnLoad, and only outside design mode. An exception in any load is logged
    ''' there and skips the loads after it. The three lists and the Bonificado combo are filled by
    ''' TipoDefinicion; the other three combos are filled from stored procedures, with the names of
    ''' their display and value columns.
    ''' </summary>
    Protected Overrides Sub CargaListas()
        Datos.CargaTipos(ListBoxTipoProducto, TipoDefinicion.TipoProducto)
        Datos.CargaTipos(ListBoxEstado, TipoDefinicion.TipoEstado)
        Datos.CargaTipos(ListBoxModalidad, TipoDefinicion.Modalidades)
        Datos.CargaTipos(ComboBoxBonificado, TipoDefinicion.TipoBonificacion)
        Carga(ComboBoxEntidadImpartidora, "up_fe_EntidadesImpartidoras_Select", "RazonSocial", "IdEntidadImpartidora")
        ' Only this call passes a parameter, given as a name and value pair, here @Activo with 1.
        Carga(ComboBoxDelegacion, "up_fe_Delegaciones_Select_Corto", "Nombre", "IdDelegacion", "@Activo", 1)
        Carga(ComboBoxAgrupacion, "up_fe_ConveniosAgrupacion_Select", "Nombre", "IdConvenioAgrupacion")
    End Sub

End Class
