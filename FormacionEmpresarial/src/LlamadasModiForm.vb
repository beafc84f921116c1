Imports Recursos.Comun.ControlUX.GalvaraForm
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun
Imports Recursos.Comun.BD
Imports Recursos.Comun.Datos
Imports Recursos.Declaraciones
Imports Recursos.Comun.ControlErrores
Imports CompartidoFormacionEmpresarial.Modulo

Public Class LlamadasModiForm
    Inherits GalvaraFormModi20
    Implements IFormularioModi

#Region "Propiedades"

    Private iIdCursoAlumno As Integer
    ''' <summary>
    ''' 0 means no preset student, and the user picks one in the finder.
    ''' </summary>
    Public Property IdCursoAlumno() As Integer
        Get
            Return iIdCursoAlumno
        End Get
        Set(ByVal value As Integer)
            iIdCursoAlumno = value
        End Set
    End Property

#End Region

#Region "Sobreescribir Metodos Heredados"
    ''' <summary>
    ''' Metodo que devuelve un datatable vacio
    ''' </summary>
    ''' <returns>Datatable</returns>
    Public Overrides Function CargarDatos() As System.Data.DataTable
        Return New Data.DataTable
    End Function
    ''' <summary>
    ''' Metodo para cargar los controles del formulario
    ''' </summary>
    Public Overrides Sub CargarControles()
    End Sub

    ''' <summary>
    ''' Metodo que contiene el codigo que se ejecutara antes de inicializar el formulario
    ''' </summary>
    Public Overrides Sub PreInicializacion()
        ' The time field starts at the current time.
        uxpckHora.DateTimePicker.Value = Date.Now
    End Sub
    Public Overrides Sub PostInicializacion()
        'Al modificar los datos bloqueamos el alumno porque puede ser distinto al anterior ya que puede salir con codigo vacio
        If Me.Id <> 0 Then uxfndAlumno.Enabled = False
    End Sub
    ''' <summary>
    ''' metodo que se ejecuta al cargar el formulario
    ''' </summary>
    Private Sub LlamadasModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' A preset student is loaded into the finder and locked; the finder stays locked even
            ' when no row is found.
            If iIdCursoAlumno <> 0 Then
                Dim dt As Data.DataTable = Datos.Select("up_fe_CursosAlumnos_Select", "@IdCursoAlumno", iIdCursoAlumno)
                If dt.Rows.Count > 0 Then
                    PonerValor(dt.Rows(0).Item("IdCursoAlumno"), dt.Rows(0).Item("CodigoAlumno"), uxfndAlumno)
                End If
                uxfndAlumno.Enabled = False
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Metodo golbal que contiene el codigo para validar los criterios comunes del formulario, para sobreescribirla y que contenga todos los criterios
    ''' </summary>
    Public Overrides Function ValidarDatos() As Boolean
        Try
            Dim ok As Boolean = True

            ' A Valor of 0 means no student has been chosen.
            If uxfndAlumno.Valor = 0 Then
                uxErrorProvider.SetError(uxfndAlumno, "Por favor, introduzca el alumno.")
                ok = False
            Else
                uxErrorProvider.SetError(uxfndAlumno, String.Empty)
            End If

            ' SelectedIndex stays -1 when no list item is chosen, including typed text that
            ' matches no item in these editable combos.
            If uxcmbTipoLlamada.ComboBox.SelectedIndex = -1 Then
                uxErrorProvider.SetError(uxcmbTipoLlamada, "Por favor, introduzca el tipo de llamada.")
                ok = False
            Else
                uxErrorProvider.SetError(uxcmbTipoLlamada, String.Empty)
            End If
            If uxcmbEstadoLlamada.ComboBox.SelectedIndex = -1 Then
                uxErrorProvider.SetError(uxcmbEstadoLlamada, "Por favor, introduzca el estado de la llamada.")
                ok = False
            Else
                uxErrorProvider.SetError(uxcmbEstadoLlamada, String.Empty)
            End If
            ' Every check runs before returning, so all missing fields are flagged at once, not
            ' just the first one.
            Return ok
        Catch ex As Exception
            Log(ex, Me)
            ' Any exception counts as invalid, so nothing is saved.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Metodo que contiene el codigo para guardar los datos 
    ''' </summary>
    Public Overrides Sub GuardarDatos(ByRef enlaces As Recursos.Comun.Datos.GestorEnlaces)
        Try
            If Me.Id = 0 Then
                ' Only new calls are tagged with the current user; an update sends neither
                ' parameter.
                enlaces.ParametrosExtra.Add("@IdUsuario", GLOBAL_IdUsuario)
                enlaces.ParametrosExtra.Add("@IdTipoUsuario", GLOBAL_IdTipoUsuario)
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Public Overrides Sub GuardarOtrosDatos()
    End Sub

#End Region

#Region "Implementar IFormularioModi"

    Private Sub ActualizaValorId(ByVal valorId As Integer, ByVal idCursoAlumno As Integer) Implements CompartidoFormacionEmpresarial.Modulo.IFormularioModi.ActualizaValorId
        Me.Id = valorId
        iIdCursoAlumno = idCursoAlumno
        uxfndAlumno_IdSeleccionadoCambiado(Me, EventArgs.Empty)
        ' ShowDialog raises Load, which reads iIdCursoAlumno, so both fields must be set before
        ' this call.
        ShowDialog()
    End Sub

    Private Function DevuelveValorId() As Integer Implements CompartidoFormacionEmpresarial.Modulo.IFormularioModi.DevuelveValorId
        BorrarDatos()
        Return Me.Id
    End Function


#End Region

#Region "UxfndAlumno"

    Private Sub uxfndAlumno_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndAlumno.ClickBoton
        Dim frm As AlumnosCursosForm = New AlumnosCursosForm
        'Asignamos el formulario que queremos que sea el enlazado mediante la propiedad ControlEnlazado
        uxfndAlumno.ControlEnlazado = frm
    End Sub

    Private Sub uxfndAlumno_IdSeleccionadoCambiado(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndAlumno.IdSeleccionadoCambiado
        Try
            ' A number is proposed only for new calls that already have a student; the next number
            ' is fetched for that student.
            If Me.Id = 0 AndAlso uxfndAlumno.Valor <> 0 Then
                Dim dt As Data.DataTable = Datos.Select("up_fe_Llamadas_Select_SiguienteNumero", "@IdCursoAlumno", uxfndAlumno.Valor)
                If dt.Rows.Count > 0 Then PonerValor(dt.Rows(0).Item("Numero"), uxtxtNumero)
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub
#End Region

    Public Overrides Sub BorrarDatos()
        MyBase.BorrarDatos()
        ' The notes are cleared here as well as the base reset.
        uxtxtObservaciones.Valor = String.Empty
    End Sub
End Class
