' Adds two read-write integer properties, IdCurso and IdAgrupacion, to the form, each passing
' values straight through to its backing field with no checks.
Partial Public Class CursosAlumnosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    ''' <summary>
    ''' WithEvents lets methods in this class handle the picker's events with Handles clauses.
    ''' </summary>
    Private WithEvents myDateTimePickerFechaNacimiento As System.Windows.Forms.DateTimePicker

    Public Property IdCurso() As Integer
        Get
            Return iIdCurso
        End Get
        Set(ByVal Value As Integer)
            iIdCurso = Value
        End Set
    End Property

    Public Property IdAgrupacion() As Integer
        Get
            Return iIdAgrupacion
        End Get
        Set(ByVal Value As Integer)
            iIdAgrupacion = Value
        End Set
    End Property

End Class
