''' <summary>
''' Edits a course inspection record, leaving loading, saving and deleting to the base form. When a
''' caller sets IdCurso and NombreCurso before PostInicializacion runs, the course finder is filled
''' with that course and locked, so the record stays tied to it. ValidarDatos needs both a course
''' and a state before it passes, and marks each missing field on the error provider. Clicking the
''' finder's button sets a new CursosForm as its linked control.
''' </summary>
Public Class CursosInspeccionesModiForm

#Region " Constructor "

    Public Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

#End Region

#Region " Campos privados "

    Private iIdCurso As Integer
    Private sNombreCurso As String

#End Region

#Region " Propiedades públicas "

    Public Property IdCurso() As Integer
        Get
            Return iIdCurso
        End Get
        Set(ByVal value As Integer)
            iIdCurso = value
        End Set
    End Property

    Public Property NombreCurso() As String
        Get
            Return sNombreCurso
        End Get
        Set(ByVal value As String)
            sNombreCurso = value
        End Set
    End Property

#End Region

#Region " Métodos generador por el Asistente para código "

    Public Overrides Function CargarDatos() As System.Data.DataTable

        Return MyBase.CargarDatos()

    End Function

    Public Overrides Sub CargarControles()
        MyBase.CargarControles()

    End Sub

    Public Overrides Sub PostInicializacion()

        MyBase.PostInicializacion()

        ' Cargar el formulario con los datos introducidos en CursosInspeciones (filtrado por dicho curso)
        If Me.iIdCurso <> Nothing Then
            Me.uxfndCurso.TextoTextBox = Me.sNombreCurso
            Me.uxfndCurso.Valor = Me.iIdCurso
            Me.uxfndCurso.Enabled = False
        End If

    End Sub

    Public Overrides Function ValidarDatos() As Boolean

        Try

            ' The result starts as True and each check can only set it to False, so both fields
            ' are checked and marked in one pass.
            ValidarDatos = True
            If Me.uxfndCurso.Valor = Nothing Then
                uxErrorProvider.SetError(Me.uxfndCurso, "Por favor, introduzca un curso.")
                ValidarDatos = False
            Else
                ' Setting an empty message clears an error mark left by an earlier failed attempt.
                uxErrorProvider.SetError(Me.uxfndCurso, String.Empty)
            End If

            ' A SelectedIndex of -1 means no state has been chosen.
            If Me.uxcmbTipoEstado.ComboBox.SelectedIndex = -1 Then
                uxErrorProvider.SetError(Me.uxcmbTipoEstado, "Por favor, introduzca un estado.")
                ValidarDatos = False
            Else
                uxErrorProvider.SetError(Me.uxcmbTipoEstado, String.Empty)
            End If

        Catch ex As Exception
            ' Any exception during the checks counts as a failed validation, and it is logged with
            ' this form.
            ValidarDatos = False
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try

    End Function

    Public Overrides Sub GuardarDatos(ByRef enlaces As Recursos.Comun.Datos.GestorEnlaces)

        MyBase.GuardarDatos(enlaces)

    End Sub

    Public Overrides Sub GuardarOtrosDatos()

        MyBase.GuardarOtrosDatos()

    End Sub

    Public Overrides Sub BorrarDatos()

        MyBase.BorrarDatos()

    End Sub

#End Region

#Region " Otras funcionalidades o comportamientos "

    Private Sub uxfndCurso_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndCurso.ClickBoton
        ' Each click creates a fresh CursosForm, replacing any linked form set by a previous
        ' click.
        Dim f As New CursosForm()
        Me.uxfndCurso.ControlEnlazado = f
    End Sub

#End Region


End Class
