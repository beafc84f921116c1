' Edit form for a catalog record that uses validation to prevent a save that would leave no
' catalog marked as default. CargarControles records whether the checkbox started checked.
' ValidarDatos looks for another default catalog. It then either asks to unmark that catalog
' (storing its id and turning off the base save prompt) or blocks the save. GuardarDatos sends the
' flag and that id as extra save parameters, and GuardarOtrosDatos restores the prompt setting.
Imports Recursos.Comun.Datos
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun
Imports Recursos

Public Class CatalogosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

#Region " Campos "
    Private bValorPorDefectoAnterior As Boolean = False
    ''' <summary>
    ''' Zero means no other catalog is to be unmarked; ValidarDatos resets it on every run.
    ''' </summary>
    Private iIdCatalogoDesmarcarPorDefecto As Integer
    ''' <summary>
    ''' Holds the initial PreguntarAlGuardar value so it can be restored after ValidarDatos turns it
    ''' off.
    ''' </summary>
    Private bPreguntarAlGuardarAnterior As Boolean = PreguntarAlGuardar
#End Region

    Public Overrides Function CargarDatos() As System.Data.DataTable
        Return New DataTable
    End Function

    Public Overrides Sub CargarControles()
        Try
            ' Only an existing record (Id > 0) reads PorDefecto from myDataTable; a new record
            ' keeps the checkbox's current state.
            If Id > 0 Then
                PonerValor(myDataTable.Rows(0)("PorDefecto"), uxchkPorDefecto)
            End If

            bValorPorDefectoAnterior = uxchkPorDefecto.Checked
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Public Overrides Sub PostInicializacion()
    End Sub

    Public Overrides Function ValidarDatos() As Boolean
        Try
            ValidarDatos = True
            uxErrorProvider.Clear()
            iIdCatalogoDesmarcarPorDefecto = 0
            PreguntarAlGuardar = bPreguntarAlGuardarAnterior

            If String.IsNullOrEmpty(uxtxtNombre.Valor) Then
                uxErrorProvider.SetError(uxtxtNombre, "Por favor, introduzca un nombre.")
                ValidarDatos = False
            End If

            ' Looks for a catalog other than this one that has PorDefecto = 1.
            Dim dtrExiste As DataRow = SelectRegistro("up_fe_Catalogos_Select", "@PorDefecto", 1, "@IdCatalogoDistintoDe", Id)

            If uxchkPorDefecto.Checked Then
                If dtrExiste IsNot Nothing Then
                    If MessageBox.Show("Si continúa, se desmarcará """ & IsNullOrNothing(dtrExiste("Nombre"), String.Empty) & """ como catálogo por defecto. " & PreguntaGuardar, "Atención", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.Yes Then
                        iIdCatalogoDesmarcarPorDefecto = dtrExiste("IdCatalogo")
                        ' The dialog already appended PreguntaGuardar, so the base save prompt is
                        ' turned off to avoid asking twice.
                        PreguntarAlGuardar = False
                    Else
                        ValidarDatos = False
                    End If
                End If
            ElseIf dtrExiste Is Nothing Then
                uxErrorProvider.SetError(uxchkPorDefecto, IIf(bValorPorDefectoAnterior, "Si desea que este deje de ser el catálogo por defecto," & vbNewLine & "debe guardar el que desea como tal y el actual se desmarcará solo.", "No hay ningún catálogo por defecto. Debe haber uno marcado como tal."))
                ValidarDatos = False
            End If
        Catch ex As Exception
            ValidarDatos = False
            ControlErrores.Log(ex, Me)
        End Try
    End Function

    Public Overrides Sub GuardarDatos(ByRef enlaces As GestorEnlaces)
        Try
            enlaces.ParametrosExtra.Add("@PorDefecto", CInt(IIf(uxchkPorDefecto.Checked, 1, 0)))
            enlaces.ParametrosExtra.Add("@IdIdentidad", Declaraciones.GLOBAL_IdIdentidad)
            ' The parameter is added only when validation confirmed unmarking another catalog.
            If iIdCatalogoDesmarcarPorDefecto > 0 Then
                enlaces.ParametrosExtra.Add("@IdCatalogoDesmarcarPorDefecto", iIdCatalogoDesmarcarPorDefecto)
            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Public Overrides Sub GuardarOtrosDatos()
        PreguntarAlGuardar = bPreguntarAlGuardarAnterior
    End Sub

End Class
