' A form adds or edits the link between a course teacher and a survey type, for one course given
' by IdCurso. CargarControles filters the teacher combo so that teachers already linked to the
' same survey type in the course are left out. PostInicializacion builds the window title from the
' survey type's names, shows the course name and locks the teacher when editing. ValidarDatos
' requires a teacher and, for new records, rejects a duplicate. GuardarDatos adds the survey type
' and identity as extra save parameters.
Imports Recursos
Imports Recursos.Comun
Imports Recursos.Comun.Datos
Imports Recursos.Comun.ControlUX
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Data
Imports Recursos.LabelBase
Imports Recursos.Mensajes
Imports Recursos.Declaraciones

Public Class CursosDocentesTiposEncuestaAsociadoAModiForm

    Public Property IdCurso As Integer
    ''' <summary>
    ''' Defaults to 15, and GuardarDatos also falls back to 15 when this is zero or negative.
    ''' </summary>
    Public Property IdTipoEncuestaAsociadoA As Integer = 15


#Region "Funciones sobre escritas del formulario"

    ''' <summary>
    ''' No query is run here and an empty table is returned.
    ''' </summary>
    Public Overrides Function CargarDatos() As System.Data.DataTable

        CargarDatos = New DataTable

    End Function

    Public Overrides Sub CargarControles()

        Try

            ' A non-positive IdCurso throws, and the catch below logs it, so the combo is never
            ' loaded.
            If IdCurso > 0 Then

                Using params As New GestorParametros
                    params.Add("@IdCurso", IdCurso)
                    params.Add("@IdTipoEncuestaAsociadoA", IdTipoEncuestaAsociadoA)

                    ' When editing, the current record's teacher is passed as the one to skip, so
                    ' it does not land in the exclusion list and stays selectable.
                    If Me.Id > 0 Then params.Add("@IdCursoDocenteDistintoDe", DataTable.Rows(0).Item("IdCursoDocente"))

                    Using dt As DataTable = Comun.Datos.Select("up_fe_CursosDocentes_TiposEncuestaAsociadoA_Select", params)
                        ' The linked IdCursoDocente values are joined with commas, for example
                        ' "4,9", and sent as the combo's not-in list. The parameter is only added
                        ' when at least one row comes back.
                        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then uxcmbIdCursoDocente.ParametrosSelect.Parametros.Add("@CadenaIdsCursosDocentesNotIn", CogeCadenaValores(dt, "IdCursoDocente", ","c))
                    End Using

                End Using

                uxcmbIdCursoDocente.ParametrosSelect.Parametros.Add("@IdCurso", IdCurso)
                ' Both parameters must be on the combo before this load, or they would not apply
                ' to it.
                uxcmbIdCursoDocente.CargaDatosAhora()

            Else
                Throw New Exception("La propiedad IdCurso debe tener un valor mayor que cero.")
            End If

        Catch ex As Exception
            ControlErrores.Log(ex, Me, True, "CargarControles")
        End Try
    End Sub

    Public Overrides Sub PostInicializacion()

        Try

            If IdTipoEncuestaAsociadoA > 0 Then

                Dim drTipoEncuestaAsociadoA As DataRow = Comun.Datos.SelectRegistro("up_en_TiposEncuestaAsociadoA_Select", "@IdTipoEncuestaAsociadoA", IdTipoEncuestaAsociadoA)

                ' The title is only changed when the row exists and both names are non-empty.
                If drTipoEncuestaAsociadoA IsNot Nothing AndAlso Not Comun.Datos.IsNullOrNothingOrEmpty(drTipoEncuestaAsociadoA.Item("NombreTipoEncuesta")) AndAlso Not Comun.Datos.IsNullOrNothingOrEmpty(drTipoEncuestaAsociadoA.Item("NombreTipoEncuestaAsociadoA")) Then
                    ' For example, with Id 0 and names "Satisfacción" and "Docente", the title
                    ' becomes "Añadir docente asociado a la encuesta de satisfacción sobre
                    ' docente".
                    Me.Text = If(Me.Id = 0, "Añadir", "Modificar") & " docente asociado a la encuesta de " & CType(drTipoEncuestaAsociadoA.Item("NombreTipoEncuesta"), String).ToLower & " sobre " & CType(drTipoEncuestaAsociadoA.Item("NombreTipoEncuestaAsociadoA"), String).ToLower
                End If

            End If

            If IdCurso > 0 Then
                Dim drCurso As DataRow = Comun.Datos.SelectRegistro("up_fe_Cursos_Select_DatosBasicos", "@IdCurso", IdCurso)

                If drCurso IsNot Nothing Then
                    PonerValor(drCurso.Item("IdentificadorYNombre"), uxtxtCurso)
                End If

            End If

            ' In edit mode the teacher cannot be changed, which matches the exclusion filter built
            ' in CargarControles.
            If Me.Id > 0 Then uxcmbIdCursoDocente.Enabled = False

        Catch ex As Exception
            ControlErrores.Log(ex, Me, True, "PostInicializacion")
        End Try

    End Sub

    Public Overrides Function ValidarDatos() As Boolean

        Try

            ValidarDatos = True
            uxErrorProvider.Clear()

            If Comun.Datos.IsNullOrNothing(uxcmbIdCursoDocente.Valor) Then
                ' Leaving early skips the duplicate lookup when no teacher is chosen.
                uxErrorProvider.SetError(uxcmbIdCursoDocente, "Por favor, seleccione un docente.") : ValidarDatos = False : Exit Function
            End If

            ' Only new records are checked, and any row returned for this teacher and survey type
            ' counts as a duplicate.
            If Me.Id = 0 Then

                'Comprobamos que no se repite el docente
                Dim dr As DataRow = Comun.Datos.SelectRegistro("up_fe_CursosDocentes_TiposEncuestaAsociadoA_Select", "@IdCursoDocente", uxcmbIdCursoDocente.Valor, "@IdTipoEncuestaAsociadoA", IdTipoEncuestaAsociadoA)
                If dr IsNot Nothing Then
                    uxErrorProvider.SetError(uxcmbIdCursoDocente, "El docente seleccionado ya está asignado a este tipo de encuesta en el mismo curso.")
                    ValidarDatos = False
                End If

            End If


        Catch ex As Exception
            ' Any exception makes validation fail, so saving does not go ahead.
            ValidarDatos = False
            ControlErrores.Log(ex, Me)
        End Try

    End Function

    Public Overrides Sub GuardarDatos(ByRef enlaces As Datos.GestorEnlaces)

        Try

            'Nos aseguramos de capturar el tipo de encuesta asociado a que se nos ha pasado
            enlaces.ParametrosExtra.Add("@IdTipoEncuestaAsociadoA", If(IdTipoEncuestaAsociadoA > 0, IdTipoEncuestaAsociadoA, 15))

            'Añadimos al GestorEnlace la IdIdentidad de Galvara que no viene en los diferentes formularios lanzados
            enlaces.ParametrosExtra.Add("@IdIdentidad", GLOBAL_IdIdentidad)

        Catch ex As Exception
            ControlErrores.Log(ex, Me, True, "GuardarDatos")
        End Try

    End Sub

    ''' <summary>
    ''' Intentionally empty, since no other data is saved after the main record.
    ''' </summary>
    Public Overrides Sub GuardarOtrosDatos()

    End Sub

#End Region

End Class
