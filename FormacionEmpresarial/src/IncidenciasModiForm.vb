' Edits a record tied to a course and, optionally, to a course student or teacher. The caller sets
' the relation type and related ids through the properties before saving. GuardarDatos then binds
' them as parameters, falling back to the loaded row's values when Id is nonzero. ValidarDatos
' only checks that the number field is not empty.
Imports RecursosFE.ComunFE.Datos
Imports Recursos.Comun.Datos.Constantes

Public Class IncidenciasModiForm
	Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

	''' <summary>
	''' Read by GuardarDatos only when Id is 0; an existing record keeps its stored relation type.
	''' </summary>
	Private iIdTipoRelacion As TiposRelacion
	Private iIdCurso As Integer
	Private iIdCursoAlumno As Integer
	Private iIdCursoDocente As Integer

	Public Property IdTipoRelacion() As TiposRelacion
		Get
			Return iIdTipoRelacion
		End Get
		Set(ByVal value As TiposRelacion)
			iIdTipoRelacion = value
		End Set
	End Property

	Public Property IdCurso() As Integer
		Get
			Return iIdCurso
		End Get
		Set(ByVal value As Integer)
			iIdCurso = value
		End Set
	End Property

	Public Property IdCursoAlumno() As Integer
		Get
			Return iIdCursoAlumno
		End Get
		Set(ByVal value As Integer)
			iIdCursoAlumno = value
		End Set
	End Property

	Public Property IdCursoDocente() As Integer
		Get
			Return iIdCursoDocente
		End Get
		Set(ByVal value As Integer)
			iIdCursoDocente = value
		End Set
	End Property

	Public Overrides Function CargarDatos() As DataTable
		Return New DataTable
	End Function

	Public Overrides Sub CargarControles()

	End Sub

	Public Overrides Sub PostInicializacion()
		If (Me.Id = 0) Then
			' For a new record the field shows placeholder text, so it is not empty and passes the
			' required-field check in ValidarDatos.
			uxtxtNumero.Valor = "sin asignar"
		End If
	End Sub

	Public Overrides Function ValidarDatos() As Boolean

		Try
			ValidarDatos = True

			' ===== Control de datos obligatorios
			If String.IsNullOrEmpty(uxtxtNumero.Valor) Then
				uxErrorProvider.SetError(Me.uxtxtNumero, "Por favor, introduzca un nombre.")
				ValidarDatos = False
				Exit Function
			Else
				uxErrorProvider.SetError(Me.uxtxtNumero, String.Empty)
			End If

		Catch ex As Exception
			' Any exception during validation is logged and treated as a failed validation.
			ValidarDatos = False
			Recursos.Comun.ControlErrores.Log(ex, Me)
		End Try

	End Function

	Public Overrides Sub GuardarDatos(ByRef enlaces As Recursos.Comun.Datos.GestorEnlaces)

		' ------ IdTipoRelacion
		If (Me.Id = 0) Then
			enlaces.Add("IdTipoRelacion", "@IdTipoRelacion").Valor = iIdTipoRelacion
		Else
			' When editing, the value comes from row 0 of myDataTable, so that table must hold the
			' loaded record.
			enlaces.Add("IdTipoRelacion", "@IdTipoRelacion").Valor = myDataTable.Rows(0)("IdTipoRelacion")
		End If

		' ------ IdCurso
		If iIdCurso <> 0 Then
			enlaces.Add("IdCurso", "@IdCurso").Valor = iIdCurso
		ElseIf Me.Id <> 0 Then
			enlaces.Add("IdCurso", "@IdCurso").Valor = myDataTable.Rows(0)("IdCurso")
		End If

		' ------ IdCursoAlumno
		If iIdCursoAlumno <> 0 Then
			enlaces.Add("IdCursoAlumno", "@IdCursoAlumno").Valor = iIdCursoAlumno
		ElseIf Me.Id <> 0 Then
			enlaces.Add("IdCursoAlumno", "@IdCursoAlumno").Valor = myDataTable.Rows(0)("IdCursoAlumno")
		End If
		' ------- IdCursoDocente	
		If iIdCursoDocente <> 0 Then
			enlaces.Add("IdCursoDocente", "@IdCursoDocente").Valor = iIdCursoDocente
		ElseIf Me.Id <> 0 Then
			enlaces.Add("IdCursoDocente", "@IdCursoDocente").Valor = myDataTable.Rows(0)("IdCursoDocente")
		End If

	End Sub


	Public Overrides Sub GuardarOtrosDatos()

	End Sub

End Class
