' Checks whether a chosen course start date is already recorded; the form's only logic is in
' validation, while loading returns an empty table and the other overrides are empty.
Imports System.Data.SqlClient

Imports Recursos.Comun.ControlUX
Imports Recursos.Comun
Imports Recursos.Comun.Datos

Public Class AplicacionesWebFechasInicioCursosGeneralesModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

    Public Overrides Sub CargarControles()

    End Sub

    Public Overrides Sub PostInicializacion()

    End Sub

    Public Overrides Function CargarDatos() As System.Data.DataTable
        CargarDatos = New DataTable
    End Function

    Public Overrides Function ValidarDatos() As Boolean
        Dim convocatoria As DataRow

        Try
            ValidarDatos = True

            ' The same picker value is passed as both lower and upper bound, so the lookup covers
            ' just that date; any returned row counts as a duplicate.
            convocatoria = SelectRegistro("up_gf_FechasInicioCursos_Select", "@FechaInicioDesde", uxpckFechaInicio.Valor, "@FechaInicioHasta", uxpckFechaInicio.Valor)
            If Not convocatoria Is Nothing Then
                uxErrorProvider.SetError(uxpckFechaInicio, "La fecha de inicio introducida ya existe.")
                ValidarDatos = False
            Else
                ' Clearing the message removes a duplicate mark left by an earlier failed check.
                uxErrorProvider.SetError(uxpckFechaInicio, String.Empty)
            End If
        Catch ex As Exception
            ' Any lookup failure is logged and treated as invalid rather than thrown.
            ValidarDatos = False
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Function

    Public Overrides Sub GuardarDatos(ByRef enlaces As Recursos.Comun.Datos.GestorEnlaces)

    End Sub
    Public Overrides Sub GuardarOtrosDatos()

    End Sub

End Class
