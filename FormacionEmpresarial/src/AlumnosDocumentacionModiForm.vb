' Shows the attached documents of a student record and opens a chosen one in a viewer, either
' docked inside the form or in its own window. The caller sets one or more of the three id
' properties first. CargarControles then fills the document combo, filtered by whichever ids are
' set. The two view buttons, wired in PostInicializacion, read the selected row's Ruta column and
' hand it to a VisualizadorForm. Loading, validating and saving do no real work, so nothing is
' ever written back.
Imports Recursos
Imports Recursos.Comun
Imports Recursos.Comun.ControlUX

Public Class AlumnosDocumentacionModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

#Region " Propiedades "

    ''' <summary>
    ''' For all three ids, zero means "not set": CargarControles only sends a filter parameter for
    ''' an id that is nonzero.
    ''' </summary>
    Dim iIdAlumnoCurso As Integer
    Public Property IdAlumnoCurso() As Integer
        Get
            Return iIdAlumnoCurso
        End Get
        Set(ByVal value As Integer)
            iIdAlumnoCurso = value
        End Set
    End Property

    Dim iIdAlumno As Integer
    Public Property IdAlumno() As Integer
        Get
            Return iIdAlumno
        End Get
        Set(ByVal value As Integer)
            iIdAlumno = value
        End Set
    End Property

    Dim iIdAlumnoPreinscrito As Integer
    Public Property IdAlumnoPreinscrito() As Integer
        Get
            Return iIdAlumnoPreinscrito
        End Get
        Set(ByVal value As Integer)
            iIdAlumnoPreinscrito = value
        End Set
    End Property

#End Region

#Region " Métodos "

    ''' <summary>
    ''' This is an empty table with no columns, so the only data the form shows comes from the
    ''' combo.
    ''' </summary>
    Public Overrides Function CargarDatos() As System.Data.DataTable
        ' Formulario de sólo lectura temporal. 
        Return New DataTable()
    End Function

#End Region

#Region " GalvaraFormModi "

    Public Overrides Sub CargarControles()

        ' Only the nonzero ids become parameters. For example, IdAlumno = 5 with the others at 0
        ' sends just @IdAlumno = 5. If all three are zero, no parameters are sent.
        Dim gParams As New Datos.GestorParametros

        Try
            If iIdAlumnoCurso <> 0 Then
                gParams.Add("@IdAlumnoCurso", iIdAlumnoCurso)
            End If

            If iIdAlumno <> 0 Then
                gParams.Add("@IdAlumno", iIdAlumno)
            End If

            If iIdAlumnoPreinscrito <> 0 Then
                gParams.Add("@IdAlumnoPreinscrito", iIdAlumnoPreinscrito)
            End If

            ' The combo shows Nombre and keeps IdDocumentoAdjunto as its value. The view handlers
            ' later read Ruta from this same bound table, so the query result must include that
            ' column.
            CargaCombo(uxcmbDocumentacion.ComboBox, "up_fx_DocumentosAdjuntos_Select", "Nombre", "IdDocumentoAdjunto", _
             True, False, gParams)

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' The handlers are attached here. Running this method a second time would attach them again,
    ''' and each click would then open the viewer twice.
    ''' </summary>
    Public Overrides Sub PostInicializacion()
        Try
            AddHandler uxbtnVisualizarAcoplado.Click, AddressOf VisualizarAcoplado
            AddHandler uxbtnVisualizarAparte.Click, AddressOf VisualizarAparte
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Nothing is edited on this form, so validation always accepts.
    ''' </summary>
    Public Overrides Function ValidarDatos() As Boolean
        Try

            Return True

        Catch ex As Exception
            ' Hubo un error
            ValidarDatos = False
            ControlErrores.Log(ex, Me)
        End Try
    End Function

    ''' <summary>
    ''' This is left empty because nothing is saved.
    ''' </summary>
    Public Overrides Sub GuardarDatos(ByRef enlaces As Datos.GestorEnlaces)
    End Sub

    Public Overrides Sub GuardarOtrosDatos()
    End Sub

    ''' <summary>
    ''' Opens the selected document inside the uxgbx group box instead of in a separate window.
    ''' </summary>
    Private Sub VisualizarAcoplado(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim dRow As DataRow
        Dim dt As DataTable
        Dim v As New VisualizadorForm

        Try
            ' A SelectedIndex of -1 means nothing is selected, so the click does nothing and shows
            ' no message.
            If uxcmbDocumentacion.ComboBox.SelectedIndex <> -1 Then
                dt = CType(uxcmbDocumentacion.ComboBox.DataSource, DataTable)
                dRow = Datos.CompruebaValorRegistro(dt, "IdDocumentoAdjunto", uxcmbDocumentacion.Valor)

                ' AndAlso stops the check before CStr runs on DBNull, which would throw. Both a
                ' null path and an empty path lead to the message.
                If Not IsDBNull(dRow.Item("Ruta")) AndAlso Not String.IsNullOrEmpty(CStr(dRow.Item("Ruta"))) Then
                    v.Ruta = CStr(dRow.Item("Ruta"))
                    ControlUX.AcoplarFormularioAControl(uxgbx, v)
                Else
                    MsgBox("La documentación seleccionada no tiene la ruta de origen del documento.", _
                     MsgBoxStyle.Information, "Información")
                End If
            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the selected document as a separate child window of the main form.
    ''' </summary>
    Private Sub VisualizarAparte(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim dRow As DataRow
        Dim dt As DataTable
        Dim v As New VisualizadorForm

        Try
            If uxcmbDocumentacion.ComboBox.SelectedIndex <> -1 Then
                dt = CType(uxcmbDocumentacion.ComboBox.DataSource, DataTable)
                dRow = Datos.CompruebaValorRegistro(dt, "IdDocumentoAdjunto", uxcmbDocumentacion.Valor)

                If Not IsDBNull(dRow.Item("Ruta")) AndAlso Not String.IsNullOrEmpty(CStr(dRow.Item("Ruta"))) Then
                    ' MdiParent has to be set before Show so the viewer opens as an MDI child.
                    v.MdiParent = GLOBAL_FormularioPrincipalInstancia
                    v.Ruta = CStr(dRow.Item("Ruta"))
                    v.Show()
                Else
                    MsgBox("La documentación seleccionada no tiene la ruta de origen del documento.", _
                       MsgBoxStyle.Information, "Información")
                End If
            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

#End Region

End Class
