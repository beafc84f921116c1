' Overrides the base form's hooks for editing one record: loading gives an empty table, validation
' rejects a date already used by a different record, and saving only adds an identity parameter to
' the shared link manager.
Imports CompartidoFormacionEmpresarial
Imports Recursos.Comun
Imports Recursos.Comun.Datos
Imports Recursos.Comun.Cadenas

Partial Public Class ConvocatoriasLatamModiForm

#Region "Declaraciones"

#End Region

#Region "Constructor"
    Public Sub New()
        MyBase.New()

        ' El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
#End Region

#Region "Métodos"

    Public Overrides Function CargarDatos() As DataTable
        Return New DataTable()
    End Function

    Public Overrides Sub CargarControles()
    End Sub

    Public Overrides Sub PostInicializacion()
    End Sub

    Public Overrides Function ValidarDatos() As Boolean
        Dim IParam As New Recursos.Comun.Datos.GestorParametros
        Try
            ValidarDatos = True

            ' Both bounds take the same picker value, so the stored procedure is asked about that
            ' single date.
            IParam.Add("@FechaDesde", uxpckFecha.Valor)
            IParam.Add("@FechaHasta", uxpckFecha.Valor)

            Dim Datos As DataRow = Recursos.Comun.Datos.SelectRegistro("up_fe_ConvocatoriasLatam_Select", IParam)

            If Datos IsNot Nothing Then
                ' A null id is read as 0; a match whose id equals this form's Id is the record
                ' being edited, not a duplicate.
                If CType(Recursos.Comun.Datos.IsNullOrNothing(Datos.Item("IdConvocatoriaLatam"), 0), Integer) <> Id Then
                    uxErrorProvider.SetError(uxpckFecha, "Ya existe una convocatoria para la fecha seleccionada.")
                    ValidarDatos = False
                    Exit Try
                End If
            End If

            ' Clears any earlier error once the date passes.
            uxErrorProvider.SetError(uxpckFecha, String.Empty)

        Catch ex As Exception
            ' Any failure in the lookup blocks the save and is logged.
            ValidarDatos = False
            ControlErrores.Log(ex, Me)
        End Try
    End Function

    Public Overrides Sub GuardarDatos(ByRef enlaces As Recursos.Comun.Datos.GestorEnlaces)
        enlaces.ParametrosExtra.Add("@IdIdentidad", Recursos.Declaraciones.GLOBAL_IdIdentidad)
    End Sub

    Public Overrides Sub GuardarOtrosDatos()
    End Sub

#End Region

End Class
