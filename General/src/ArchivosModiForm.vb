Imports Recursos
Imports Recursos.Comun.ControlUX
Imports Recursos.ModuloArchivos

''' <summary>
''' Ficha de un archivo del módulo de archivos. Nuevo: elige el archivo del disco, su tipo y nombre
''' y el modo (copia, acceso directo o carpeta de trabajo), y lo guarda con GestorArchivos2 para el
''' primer propietario de CadenaIdsPropietario, asignándolo después a los demás. Modificar cambia
''' el nombre y el tipo (up_Archivos_Update).
''' </summary>
Public Class ArchivosModiForm
    Inherits GalvaraFormModi20

#Region "Controles"

    ''' <summary>
    ''' The controls are built in code and positioned by the constructor. The group box holds
    ''' everything except the two buttons.
    ''' </summary>
    Private ReadOnly uxgbx As New GroupBox With {.Text = "Archivo"}
    Private ReadOnly uxlblPropietarios As New Label With {.AutoSize = False}
    Private ReadOnly uxtxtRuta As New LabelText
    ''' <summary>
    ''' WithEvents is needed so the Handles clause on uxbtnExaminar_Click binds.
    ''' </summary>
    Private WithEvents uxbtnExaminar As New Button With {.Text = "..."}
    Private ReadOnly uxcmbTipo As New LabelCombo With {.ProcSelect = "up_ArchivosTipos_Select", .MiembroMostrar = "Nombre", .MiembroValor = "IdArchivoTipo", _
        .NombreCampo = "IdArchivoTipo", .NombreParametro = "@IdArchivoTipo", .AutoCubrir = True, .AutoGuardar = True}
    Private ReadOnly uxtxtNombre As New LabelText With {.NombreCampo = "Nombre", .NombreParametro = "@Nombre", .AutoCubrir = True, .AutoGuardar = True}
    ''' <summary>
    ''' Copy is checked by default, so a new file uses ModoGuardado unless another mode is picked.
    ''' </summary>
    Private ReadOnly uxrbtCopiado As New RadioButton With {.Text = "Copia del archivo", .Checked = True, .AutoSize = True}
    Private ReadOnly uxrbtAccesoDirecto As New RadioButton With {.Text = "Acceso directo", .AutoSize = True}
    Private ReadOnly uxrbtCarpetaTrabajo As New RadioButton With {.Text = "Carpeta de trabajo", .AutoSize = True}
    Private ReadOnly uxbtnGuardar As New Button With {.Text = "Guardar", .Tag = "Guardar"}
    Private ReadOnly uxbtnSalir As New Button With {.Text = "Salir", .Tag = "Salir"}
    ''' <summary>
    ''' Marks the controls that failed ValidarDatos, with the message next to them.
    ''' </summary>
    Private ReadOnly uxErrorProvider As New ErrorProvider

#End Region

    Public Sub New()
        uxlblPropietarios.SetBounds(12, 18, 420, 40)
        uxtxtRuta.Label.Text = "Archivo"
        uxtxtRuta.SetBounds(12, 62, 390, 22)
        uxbtnExaminar.SetBounds(406, 62, 26, 22)
        uxcmbTipo.Label.Text = "Tipo"
        uxcmbTipo.SetBounds(12, 90, 420, 22)
        uxtxtNombre.Label.Text = "Nombre"
        uxtxtNombre.SetBounds(12, 118, 420, 22)
        uxrbtCopiado.Location = New Point(12, 148)
        uxrbtAccesoDirecto.Location = New Point(150, 148)
        uxrbtCarpetaTrabajo.Location = New Point(280, 148)
        uxgbx.SetBounds(6, 2, 444, 176)
        uxgbx.Controls.AddRange(New Control() {uxlblPropietarios, uxtxtRuta, uxbtnExaminar, uxcmbTipo, uxtxtNombre, uxrbtCopiado, uxrbtAccesoDirecto, uxrbtCarpetaTrabajo})
        uxbtnGuardar.SetBounds(294, 186, 75, 25)
        uxbtnSalir.SetBounds(375, 186, 75, 25)
        Controls.AddRange(New Control() {uxgbx, uxbtnGuardar, uxbtnSalir})
        ' The client size leaves room below the group box for the buttons at y 186, which are 25
        ' px high.
        ClientSize = New Size(456, 218)
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        StartPosition = FormStartPosition.CenterScreen
        Text = "Archivo"
        Tag = "CarpetaAzul16"
        ' NombreId and NombreIdRegistro name the id parameter and column. For new files,
        ' GuardarOtrosDatos fills Id after creating the file.
        NombreId = "@IdArchivo"
        NombreIdRegistro = "IdArchivo"
        ' The base form uses these as its save and exit buttons.
        BotonGuardar = uxbtnGuardar
        BotonSalir = uxbtnSalir
    End Sub

#Region "Propiedades"

    Public Property IdTipoPropietario As Integer
    ''' <summary>Propietarios del archivo nuevo, separados por comas.</summary>
    Public Property CadenaIdsPropietario As String
    Public Property CadenaNombresPropietario As String
    ''' <summary>Modo de guardado de la copia del archivo.</summary>
    Public Property ModoGuardado As TipoModoGuardado = TipoModoGuardado.TablaArchivosContenido
    ''' <summary>Tamaño máximo en bytes (0, sin límite).</summary>
    Public Property TamanoMaximo As Long
    ''' <summary>Alto y ancho máximos de una imagen y si se reduce: quien abre la ficha los deja sin límite (0).</summary>
    Public Property AltoMaximo As Integer
    Public Property AnchoMaximo As Integer
    Public Property AutoReducir As Boolean
    ''' <summary>Archivo del que el nuevo es una versión (0, ninguno).</summary>
    Public Property IdArchivoPadre As Integer
    ''' <summary>
    ''' Defaults to 1. NuevaVersion passes the previous version plus one.
    ''' </summary>
    Public Property VersionPrincipal As Integer = 1

    ''' <summary>
    ''' The getter reads Control.Visible, which stays False while the form is not displayed even
    ''' after True is set.
    ''' </summary>
    Public Property VerModoCopiadoArchivo As Boolean
        Get
            Return uxrbtCopiado.Visible
        End Get
        Set(ByVal value As Boolean)
            uxrbtCopiado.Visible = value
        End Set
    End Property

    Public Property VerModoAccesoDirecto As Boolean
        Get
            Return uxrbtAccesoDirecto.Visible
        End Get
        Set(ByVal value As Boolean)
            uxrbtAccesoDirecto.Visible = value
        End Set
    End Property

    Public Property VerModoCarpetaTrabajo As Boolean
        Get
            Return uxrbtCarpetaTrabajo.Visible
        End Get
        Set(ByVal value As Boolean)
            uxrbtCarpetaTrabajo.Visible = value
        End Set
    End Property

#End Region

#Region "Plantilla"

    ''' <summary>Un archivo existente se lee y se guarda por procedimiento; uno nuevo, con GestorArchivos2.</summary>
    Public Overrides Sub PreInicializacion()
        ' The parameter is added before CargaDatos so the type list only holds types for this
        ' owner type.
        uxcmbTipo.ParametrosSelect.Add(New SqlClient.SqlParameter("@IdTipoPropietario", IdTipoPropietario))
        uxcmbTipo.CargaDatos()
        uxlblPropietarios.Text = CadenaNombresPropietario
        ' An existing file is read and updated by procedure. Path, browse and save mode are hidden
        ' because its content is not replaced.
        If Id <> 0 Then
            ProcSelect = "up_Archivos_Select"
            ProcUpdate = "up_Archivos_Update"
            uxtxtRuta.Visible = False
            uxbtnExaminar.Visible = False
            For Each modo As Control In New Control() {uxrbtCopiado, uxrbtAccesoDirecto, uxrbtCarpetaTrabajo}
                modo.Visible = False
            Next
        End If
    End Sub

    Public Overrides Function ValidarDatos() As Boolean
        ' Both controls start with an empty message, so the loop also clears marks left by an
        ' earlier failed attempt.
        Dim errores As New Dictionary(Of Control, String) From {{uxtxtRuta, String.Empty}, {uxcmbTipo, String.Empty}}
        ' Both file checks apply only to new files. The size check runs only when the file exists:
        ' with TamanoMaximo 1000, a 1500-byte file fails, and with 0 the check is skipped.
        If Id = 0 AndAlso Not IO.File.Exists(uxtxtRuta.Valor) Then
            errores(uxtxtRuta) = "Por favor, seleccione el archivo."
        ElseIf Id = 0 AndAlso TamanoMaximo > 0 AndAlso New IO.FileInfo(uxtxtRuta.Valor).Length > TamanoMaximo Then
            errores(uxtxtRuta) = "El archivo supera el tamaño máximo de " & TamanoMaximo & " bytes."
        End If
        ' SelectedIndex -1 means no type has been picked.
        If uxcmbTipo.ComboBox.SelectedIndex = -1 Then errores(uxcmbTipo) = "Por favor, seleccione el tipo de archivo."
        For Each e As KeyValuePair(Of Control, String) In errores
            uxErrorProvider.SetError(e.Key, e.Value)
        Next
        ' The data is valid only when every message is empty.
        Return errores.Values.All(Function(texto) texto = String.Empty)
    End Function

    ''' <summary>Guarda el archivo nuevo y lo asigna al resto de propietarios.</summary>
    Public Overrides Sub GuardarOtrosDatos()
        ' Existing files are saved through ProcUpdate, so nothing is done here for them.
        If Id <> 0 Then Exit Sub
        ' The file is created for ids(0) and then assigned to the rest. For example, "3,7,9"
        ' creates it for 3 and assigns it to 7 and 9.
        Dim ids() As String = CadenaIdsPropietario.Split(","c)
        Dim ruta As String = uxtxtRuta.Valor
        Dim archivo As Archivo = Archivo.DesdeRuta(ruta)
        With archivo
            .IdTipoPropietario = IdTipoPropietario
            .IdPropietario = CInt(ids(0))
            .IdArchivoTipo = CInt(uxcmbTipo.Valor)
            ' An empty name falls back to the file name without its extension, so Informe.pdf
            ' gives Informe.
            .Nombre = If(uxtxtNombre.Valor = String.Empty, IO.Path.GetFileNameWithoutExtension(ruta), uxtxtNombre.Valor)
            .VersionPrincipal = VersionPrincipal
            ' Shortcut maps to GuardaNombreArchivo and work folder maps to Carpeta; copy keeps the
            ' ModoGuardado the caller passed.
            .ModoGuardado = If(uxrbtAccesoDirecto.Checked, TipoModoGuardado.GuardaNombreArchivo, If(uxrbtCarpetaTrabajo.Checked, TipoModoGuardado.Carpeta, ModoGuardado))
        End With
        Dim gestor As New GestorArchivos2()
        gestor.CrearArchivo(archivo)
        ' The new file's id is stored before the parent link and the extra assignments, which both
        ' use it.
        Id = archivo.IdArchivo
        ' The version is linked to its parent only when a parent was given.
        If IdArchivoPadre <> 0 Then Recursos.Comun.Datos.Execute("up_Archivos_Update_IdArchivoPadre", "@IdArchivo", Id, "@IdArchivoPadre", IdArchivoPadre)
        ' The same manager assigns the remaining owners with the window's owner type.
        For Each idPropietario As String In ids.Skip(1)
            gestor.AsignaPropietario(Id, IdTipoPropietario, CInt(idPropietario))
        Next
    End Sub

#End Region

    Private Sub uxbtnExaminar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles uxbtnExaminar.Click
        Using dialogo As New OpenFileDialog
            If dialogo.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            uxtxtRuta.Valor = dialogo.FileName
            ' The name is prefilled only when it is empty, so a name already typed is kept.
            If uxtxtNombre.Valor = String.Empty Then uxtxtNombre.Valor = IO.Path.GetFileNameWithoutExtension(dialogo.FileName)
        End Using
    End Sub

End Class
