Namespace Global.RecursosFG

    ''' <summary>
    ''' Filtro de cursos de la gestión de formación (Gesfemxa): código, centro, lugar, fechas,
    ''' estados y clase en una fecha. Las listas salen de los procedimientos que fija el diseñador.
    ''' </summary>
    Public Class FiltroCursos
        Inherits Global.RecursosFE.FiltroComun

        Public ReadOnly CheckBoxCodigo As New CheckBox, TextBoxCodigo As TextBox = Texto(100)
        Public ReadOnly CheckBoxCentro As New CheckBox, ComboBoxCentro As ComboBox = Combo(173)
        Public ReadOnly CheckBoxLugar As New CheckBox, ComboBoxLugar As ComboBox = Combo(173)
        Public ReadOnly CheckBoxFechaInicio As New CheckBox, DateTimePickerFechaInicioDesde As DateTimePicker = Fecha(), DateTimePickerFechaInicioHasta As DateTimePicker = Fecha()
        Public ReadOnly CheckBoxFechaFin As New CheckBox, DateTimePickerFechaFinDesde As DateTimePicker = Fecha(), DateTimePickerFechaFinHasta As DateTimePicker = Fecha()
        Public ReadOnly CheckBoxConClaseEn As New CheckBox, DateTimePickerConClaseEn As DateTimePicker = Fecha()
        Public ReadOnly CheckBoxEstado As New CheckBox, ListBoxEstado As Recursos.ListBoxI = Lista(185, 78)

        ''' <summary>
        ''' The three procedure names are read only when the control loads, so they need to be set
        ''' before it is shown. Changing them later doesn't reload the lists.
        ''' </summary>
        Public Property ProcedimientoCentros As String
        Public Property ProcedimientoLugares As String
        Public Property ProcedimientoEstados As String
        Public Property DelimitadorCadenasIds As Char = ","c
        Public Property QuitarDelimitadorFinalCadenasIds As Boolean

        Public Sub New()
            ' The size fits both columns. The date pickers end at 88 + 85 + 3 + 85 = 261, before
            ' the second column at 270. The Estado list, placed under its checkbox at (270, 51)
            ' and 185 by 78, ends at 455 across and 129 down.
            Me.Size = New Size(465, 130)
            Par(CheckBoxCodigo, "Código", 3, 6, 85, TextBoxCodigo)
            Par(CheckBoxCentro, "Centro", 3, 31, 85, ComboBoxCentro)
            Par(CheckBoxLugar, "Lugar", 3, 56, 85, ComboBoxLugar)
            Par(CheckBoxFechaInicio, "F. inicio", 3, 81, 85, DateTimePickerFechaInicioDesde, DateTimePickerFechaInicioHasta)
            Par(CheckBoxFechaFin, "F. fin", 3, 106, 85, DateTimePickerFechaFinDesde, DateTimePickerFechaFinHasta)
            Par(CheckBoxConClaseEn, "Con clase en", 270, 6, 95, DateTimePickerConClaseEn)
            Par(CheckBoxEstado, "Estado", 270, 31, 0, ListBoxEstado)
        End Sub

        ''' <summary>
        ''' The column names are fixed while the procedures vary, so each configured procedure must
        ''' return Nombre plus IdAcademia, IdLugar or IdEstado. An exception in one load is logged
        ''' by OnLoad and skips the loads after it.
        ''' </summary>
        Protected Overrides Sub CargaListas()
            Carga(ComboBoxCentro, ProcedimientoCentros, "Nombre", "IdAcademia")
            Carga(ComboBoxLugar, ProcedimientoLugares, "Nombre", "IdLugar")
            Carga(ListBoxEstado, ProcedimientoEstados, "Nombre", "IdEstado")
        End Sub

    End Class

End Namespace
