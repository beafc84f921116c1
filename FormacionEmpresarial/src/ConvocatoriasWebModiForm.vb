''' <summary>
''' Edit form that refuses to save a web call when another record already exists for the chosen
''' date. Validation runs the select procedure for that single day and compares the id it returns
''' with this form's Id. Saving passes the global identity id as an extra parameter. Loading returns
''' an empty table, and the remaining hooks do nothing.
''' </summary>
Public Class ConvocatoriasWebModiForm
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
        Dim dtConvocatoria As DataRow
        Dim gParam As Recursos.Comun.Datos.GestorParametros = New Recursos.Comun.Datos.GestorParametros

        Try
            ValidarDatos = True

            ' Comprobaciones...
            gParam.Add("@FechaDesde", uxpckFecha.Valor)
            ' Both bounds get the same value, so the search covers only the selected date.
            gParam.Add("@FechaHasta", uxpckFecha.Valor)
            dtConvocatoria = Recursos.Comun.Datos.SelectRegistro("up_fe_ConvocatoriasWeb_Select", gParam)

            ' A null id counts as 0. A match on this form's own Id is allowed, so re-saving the
            ' record being edited passes: editing Id 5 and getting back 5 is valid, while getting
            ' back 7 fails.
            If dtConvocatoria IsNot Nothing AndAlso CInt(Recursos.Comun.Datos.IsNullOrNothing(dtConvocatoria("IdConvocatoriaWeb"), 0)) <> Id Then
                uxErrorProvider.SetError(uxpckFecha, "Ya existe una convocatoria para la fecha seleccionada.")
                Return False
            Else
                ' Clears any error left by an earlier failed check.
                uxErrorProvider.SetError(uxpckFecha, String.Empty)
            End If


        Catch ex As Exception
            ' Any exception fails validation and is logged instead of propagating.
            ValidarDatos = False
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Function

    Public Overrides Sub GuardarDatos(ByRef enlaces As Recursos.Comun.Datos.GestorEnlaces)
        enlaces.ParametrosExtra.Add("@IdIdentidad", Recursos.Declaraciones.GLOBAL_IdIdentidad)
    End Sub

    Public Overrides Sub GuardarOtrosDatos()

    End Sub
End Class
