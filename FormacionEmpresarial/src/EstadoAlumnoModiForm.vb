' Supplies the overridable load, validate and save steps of the student status modification form,
' each as an empty body or a constant result, so these overrides read no data source, add no
' controls and write nothing.
Imports Recursos
Imports CompartidoFormacionEmpresarial.ValoresMDP
Imports System.Data.SqlClient
Imports CompartidoFormacionEmpresarial.Curso
Imports Recursos.Comun.Datos

Public Class EstadoAlumnoModiForm

#Region "Variables"

    

#End Region

#Region "Métodos"
#Region "Métodos comunes Modificación"
    Public Overrides Function CargarDatos() As System.Data.DataTable
        'Hacemos un return del datatable vacio debido a que no necesitamos ningún origen de datos para la carga
        Return New DataTable
    End Function

    Public Overrides Sub CargarControles()

    End Sub

    Public Overrides Sub PostInicializacion()
        
    End Sub

    ''' <summary>
    ''' Reports the data as valid on every call; an exception would be logged against this form and
    ''' return False.
    ''' </summary>
    Public Overrides Function ValidarDatos() As Boolean
        Try
            Return True
        Catch ex As Exception
            ValidarDatos = False
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Function

    ''' <summary>
    ''' Leaves the GestorEnlaces untouched, even though it is received ByRef.
    ''' </summary>
    Public Overrides Sub GuardarDatos(ByRef enlaces As Recursos.Comun.Datos.GestorEnlaces)

    End Sub

    Public Overrides Sub GuardarOtrosDatos()

    End Sub

#End Region


#End Region

End Class
