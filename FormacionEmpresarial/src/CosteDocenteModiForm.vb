''' <summary>
''' Edit form whose hooks are all empty or fixed: it loads an empty table, always validates and adds
''' no extra save parameters.
''' </summary>
Public Class CosteDocenteModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Overrides Function CargarDatos() As System.Data.DataTable
        Return New DataTable
    End Function

    Public Overrides Sub CargarControles()

    End Sub

    Public Overrides Sub PostInicializacion()

    End Sub

    Public Overrides Function ValidarDatos() As Boolean
        Try
            Return True
        Catch ex As Exception
            ValidarDatos = False
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Function

    ''' <summary>
    ''' Unlike the web call form, no extra parameters are added for saving.
    ''' </summary>
    Public Overrides Sub GuardarDatos(ByRef enlaces As Recursos.Comun.Datos.GestorEnlaces)

    End Sub

    Public Overrides Sub GuardarOtrosDatos()

    End Sub
End Class
