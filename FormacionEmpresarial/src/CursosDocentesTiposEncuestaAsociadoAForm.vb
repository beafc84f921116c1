' Lists the teachers linked to one survey type and its association, and can be pinned to a single
' course. PreInicializacion builds the window title from the survey-type record and, when a course
' id is set, fills and locks the course filter. PostInicializacion then calls Busqueda for that
' course. CogeInformacionFiltros adds the association id as a search parameter, and the form built
' for actions receives the same course id.
Imports Recursos.Comun

Public Class CursosDocentesTiposEncuestaAsociadoAForm

    Public Property IdCurso As Integer
    ''' <summary>
    ''' Defaults to 15, so the title lookup and the filter use that id unless it is set; zero or a
    ''' negative value skips both.
    ''' </summary>
    Public Property IdTipoEncuestaAsociadoA As Integer = 15
#Region "Sobrecarga de métodos modelo"

    Public Overrides Sub PreInicializacion()
        Try
            If IdTipoEncuestaAsociadoA > 0 Then
                Dim dr As DataRow = Datos.SelectRegistro("up_en_TiposEncuestaAsociadoA_Select", "@IdTipoEncuestaAsociadoA", _
                                                         IdTipoEncuestaAsociadoA)
                ' The title changes only when the record exists and both names are non-empty;
                ' otherwise the window keeps its current text.
                If dr IsNot Nothing AndAlso Not Datos.IsNullOrNothingOrEmpty(dr("NombreTipoEncuesta")) AndAlso _
                   Not Datos.IsNullOrNothingOrEmpty(dr("NombreTipoEncuestaAsociadoA")) Then
                    ' Both names are lowercased, e.g. "Alumno" and "Curso" give "...encuesta de
                    ' alumno sobre curso".
                    Me.Text = "Docentes asociados a la encuesta de " & CStr(dr("NombreTipoEncuesta")).ToLower & " sobre " & _
                              CStr(dr("NombreTipoEncuestaAsociadoA")).ToLower
                End If
            End If
            If Me.IdCurso > 0 Then
                ' The procedure and the display and value columns come from the filter control, so
                ' this lookup follows that control's settings.
                Dim dr As DataRow = Datos.SelectRegistro(Me.uxfltIdCurso.ProcSelect, "@IdCurso", Me.IdCurso)
                If dr IsNot Nothing Then
                    Me.uxfltIdCurso.TextoTextBox = CStr(dr(Me.uxfltIdCurso.MiembroMostrar))
                    Me.uxfltIdCurso.Valor = CInt(dr(Me.uxfltIdCurso.MiembroValor))
                    ' Checking and then disabling the filter pins the list to this course, and the
                    ' user cannot clear or change it.
                    Me.uxfltIdCurso.Checked = True
                    Me.uxfltIdCurso.Enabled = False
                End If
            End If
        Catch ex As Exception
            ' The error is logged, not rethrown, so the form still opens with whatever was set
            ' before the failure.
            ControlErrores.Log(ex, Me, True, "PreInicializacion")
        End Try
    End Sub

    Public Overrides Sub EstablecerManejadoresAcciones()
        MyBase.EstablecerManejadoresAcciones()
        ' Each button carries its handler in Tag; these are assigned after the base call, so they
        ' replace anything the base put there.
        Me.uxToolStripButtonNuevo.Tag = New EventHandler(AddressOf Nuevo)
        Me.uxToolStripButtonVer.Tag = New EventHandler(AddressOf Ver) 
        Me.uxToolStripButtonModificar.Tag = New EventHandler(AddressOf Modificar)
        Me.uxToolStripButtonEliminar.Tag = New EventHandler(AddressOf Eliminar)
        Me.uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)
        Me.uxToolStripButtonFiltrar.Tag = New EventHandler(AddressOf Filtrar)
        Me.uxToolStripButtonBuscar.Tag = New EventHandler(AddressOf Buscar)
    End Sub

    Public Overrides Sub PostInicializacion()
        Try
            If Me.IdCurso > 0 Then
                ' The automatic search runs only when a course was supplied, using the filter
                ' values set in PreInicializacion.
                Me.Busqueda()
            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me, True, "PostInicializacion")
        End Try
       
    End Sub

    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As Recursos.Comun.ControlUX.TipoAccionEstandarFormulario) As Recursos.Comun.ControlUX.GalvaraFormModi20
        ' tipoAccion is ignored, so every action gets the same kind of form.
        Dim fm As CursosDocentesTiposEncuestaAsociadoAModiForm = New CursosDocentesTiposEncuestaAsociadoAModiForm()
        'Inyección de dependencias
        fm.IdCurso = Me.IdCurso
        Return fm
    End Function

    Public Overrides Sub CogeInformacionFiltros(ByRef parametros As Datos.GestorParametros, ByRef _
                                                cadenaFiltrado As String)
        Try
            ' Only appends to parametros; cadenaFiltrado is never changed.
            If Me.IdTipoEncuestaAsociadoA > 0 Then
                parametros.Add("@IdTipoEncuestaAsociadoA", Me.IdTipoEncuestaAsociadoA)
            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me, True, "CogeInformacionFiltros")
        End Try
    End Sub

    Public Overrides Function CargarDatos(ByVal id As Object) As Object
        Return Nothing
    End Function

    Public Overrides Sub DespuesCargarDatos()
    End Sub

    Public Overrides Function ComprobacionEliminar() As Boolean
        ' Always returns True, so this check never blocks a delete.
        Return True
    End Function

    Public Overrides Sub EliminarPersonalizado(ByVal id As Integer)
    End Sub

#End Region

#Region "Eventos"
    Private Sub uxfltIdCurso_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfltIdCurso.ClickBoton
        Try
            ' Each click links a new CursosForm to the filter control.
            uxfltIdCurso.ControlEnlazado = New CursosForm

        Catch ex As Exception
            ControlErrores.Log(ex, Me, True, "uxfltIdCurso_ClickBoton")
        End Try
    End Sub
#End Region


End Class
