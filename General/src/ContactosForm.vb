''' <summary>
''' Contactos de los propietarios de un tipo (IdTipoPropietario_Asociado), con sus archivos en el
''' módulo de archivos. ConAgrupados incluye los contactos de los propietarios agrupados con ellos.
''' </summary>
Public Class ContactosForm
    Inherits MantenimientoForm

    ''' <summary>
    ''' Kept so the owner list's parameters can be set later by IdTipoPropietario_Asociado.
    ''' </summary>
    Private ReadOnly myCampoPropietario As CampoFicha
    ''' <summary>
    ''' Kept so IdCampoEspecificoTipoPropietario_TipoContacto can filter the contact type list.
    ''' </summary>
    Private ReadOnly myCampoTipoContacto As CampoFicha
    ''' <summary>
    ''' Stored only for VerArchivos, which passes it to the files window; it stays 0 if never set.
    ''' </summary>
    Private iIdTipoPropietarioArchivo As Integer
    Private iIdCampoEspecificoTipoPropietarioArchivosTipos As Integer

    Public Sub New()
        Entidad("Contactos", "Contacto16", "up_Contactos", "IdContacto")
        Columna("Propietario", "NombrePropietario")
        Columna("Nombre", "Nombre")
        Columna("Cargo", "Cargo")
        Columna("Teléfono", "Telefono")
        Columna("E-mail", "Email")
        Columna("Tipo", "TipoContacto")
        Filtro(Of Recursos.FiltroText)("Nombre", "@Nombre")
        Filtro(Of Recursos.FiltroText)("Propietario", "@NombrePropietario")
        myCampoPropietario = Campo("Propietario", "IdPropietario", "up_Propietarios_Select", "Nombre")
        myCampoPropietario.Obligatorio = True
        Campo("Nombre", "Nombre").Obligatorio = True
        Campo("Cargo", "Cargo")
        Campo("Teléfono", "Telefono")
        Campo("E-mail", "Email")
        myCampoTipoContacto = Campo("Tipo de contacto", "IdContactoTipo", "up_ContactosTipos_Select", "Nombre")
        Campo("Observaciones", "Observaciones")
        ' As in the other forms, the button's Tag holds the handler it runs.
        Dim archivos As ToolStripButton = Boton("CarpetaAzul16", "Archivos de los contactos")
        archivos.Tag = New EventHandler(AddressOf VerArchivos)
        uxToolStripOtros.Items.Add(archivos)
    End Sub

#Region "Propiedades"

    ''' <summary>Tipo de propietario de los contactos (por ejemplo clientes).</summary>
    Public WriteOnly Property IdTipoPropietario_Asociado As Integer
        Set(ByVal value As Integer)
            ' One type feeds the search, the card and the owner list, so the card offers only
            ' owners of the listed type.
            ParametrosBusqueda("@IdTipoPropietario") = value
            ParametrosFicha("@IdTipoPropietario") = value
            myCampoPropietario.ParametrosLista("@IdTipoPropietario") = value
        End Set
    End Property

    ''' <summary>Propietarios cuyos contactos se listan, separados por comas; vacío para todos.</summary>
    Public WriteOnly Property CadenaIdsPropietario As String
        Set(ByVal value As String)
            ' Only the search receives the owner list; the card does not.
            ParametrosBusqueda("@CadenaIdsPropietario") = value
        End Set
    End Property

    Public WriteOnly Property ConAgrupados As Boolean
        Set(ByVal value As Boolean)
            ParametrosBusqueda("@ConAgrupados") = value
        End Set
    End Property

    Public WriteOnly Property IdCampoEspecificoTipoPropietario_Contactos As Integer
        Set(ByVal value As Integer)
            ' Sent to both the search and the card, unlike the contact-type value below, which
            ' only filters that list.
            ParametrosBusqueda("@IdCampoEspecificoTipoPropietario") = value
            ParametrosFicha("@IdCampoEspecificoTipoPropietario") = value
        End Set
    End Property

    Public WriteOnly Property IdCampoEspecificoTipoPropietario_TipoContacto As Integer
        Set(ByVal value As Integer)
            myCampoTipoContacto.ParametrosLista("@IdCampoEspecificoTipoPropietario") = value
        End Set
    End Property

    ''' <summary>Tipo de propietario con el que se guardan los archivos de los contactos.</summary>
    Public WriteOnly Property IdTipoPropietarioArchivo As Integer
        Set(ByVal value As Integer)
            iIdTipoPropietarioArchivo = value
        End Set
    End Property

    Public WriteOnly Property IdCampoEspecificoTipoPropietarioArchivosTipos As Integer
        Set(ByVal value As Integer)
            iIdCampoEspecificoTipoPropietarioArchivosTipos = value
        End Set
    End Property

#End Region

    ''' <summary>Abre los archivos de los contactos seleccionados.</summary>
    Private Sub VerArchivos(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' Builds a comma list of the selected contact ids. An empty result means nothing was
            ' selected.
            Dim ids As String = CreaListaEnteros(uxgrd, NombreIdRegistro, ",", True)
            If ids = String.Empty Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, Text)
                Exit Sub
            End If
            ' The contacts themselves act as the file owners, under the stored file owner type and
            ' file-type field.
            With New ArchivosForm
                .IdTipoPropietario = iIdTipoPropietarioArchivo
                .IdCampoEspecificoTipoPropietarioArchivosTipos = iIdCampoEspecificoTipoPropietarioArchivosTipos
                .CadenaIdsPropietario = ids
                ' The contact names become the owner names that the files window shows in its
                ' filter summary.
                .CadenaNombresPropietario = CreaListaEnteros(uxgrd, "Nombre", ",", True)
                .CargarDatosAlIniciar = True
                ' The files window opens non-modally as a child of the same MDI parent, loading on
                ' start.
                .MdiParent = MdiParent
                .Show()
            End With
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

End Class
