' Menu handlers for the main MDI window. Each one creates a new child form, sets it up from fixed
' values or from the clicked menu item's Text and Tag, parents it to this form and shows it.
' Nothing is shared between handlers, so every click opens another window and does not reuse one
' already open. All setup happens before Show. The manuals handler differs: it queries the running
' application's data, binds it to an off-screen grid, and passes that grid and a print
' configuration to a report form.
Option Explicit On
Option Strict On

Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data
Imports System.Data.SqlClient
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports Recursos
Imports Recursos.Declaraciones
Imports Recursos.Comun
Imports Recursos.Comun.ControlUX
Imports RecursosFE.FuncionesGlobales
Imports Recursos.ImpresionInformes2
Imports Recursos.ImportacionDatos
Imports Recursos.ArchivosDeDefinicion
Imports Recursos.InformesXml
Imports RecursosFE.ComunFE.Datos
Imports RecursosFE.FuncionesGlobalesFE
Imports Recursos.GestionMensajes
Imports Recursos.MensajesElectronicosComun

Partial Public Class PrincipalForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormPrincipal

    ''' <summary>
    ''' Opens the same AlumnosCursosForm as uxMenuAlumnosCursos_Click, so both menu entries produce
    ''' identical windows.
    ''' </summary>
    Public Sub uxMenuDocumentacionAlumnos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuDocumentacionAlumnos.Click
        Dim form = New AlumnosCursosForm
        form.MdiParent = Me
        form.Show()
    End Sub

    Public Sub uxMenuModulosEconomicos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuModulosEconomicos.Click
        Dim form = New ModulosEconomicosForm
        form.MdiParent = Me
        form.Show()
    End Sub

    Public Sub uxMenuEnviosMaterial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuEnviosMaterial.Click
        Dim form = New EnviosMaterialForm
        form.MdiParent = Me
        form.Show()
    End Sub

    ''' <summary>
    ''' TiposForm is a generic editor. IdTipoDefinicion picks which definition list it shows. Here
    ''' Tag gets a fixed string, while some later TiposForm handlers copy the menu item's own Tag.
    ''' Text copies the menu caption so the window title matches the entry clicked.
    ''' </summary>
    Public Sub uxMenuEstadosInspecciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuEstadosInspecciones.Click
        Dim form = New TiposForm
        form.Tag = "Albaran16"
        form.IdTipoDefinicion = TipoDefinicion.EstadoInspeccion
        form.Text = uxMenuEstadosInspecciones.Text
        form.MdiParent = Me
        form.Show()
    End Sub

    ''' <summary>
    ''' Same TiposForm pattern as above. Only the fixed Tag string and the definition type change.
    ''' </summary>
    Public Sub uxMenuTiposAlertas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuTiposAlertas.Click
        Dim form = New TiposForm
        form.Tag = "Atencion16"
        form.IdTipoDefinicion = TipoDefinicion.TipoAlerta
        form.Text = uxMenuTiposAlertas.Text
        form.MdiParent = Me
        form.Show()
    End Sub

    ''' <summary>
    ''' Same TiposForm pattern, set to the medium-type definition list.
    ''' </summary>
    Public Sub uxMenuTiposMedio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuTiposMedio.Click
        Dim form = New TiposForm
        form.Tag = "Fax16"
        form.IdTipoDefinicion = TipoDefinicion.TipoMedio
        form.Text = uxMenuTiposMedio.Text
        form.MdiParent = Me
        form.Show()
    End Sub

    Public Sub uxMenuAlertas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuAlertas.Click
        Dim form = New AlertasForm
        form.MdiParent = Me
        form.Show()
    End Sub

    Public Sub uxMenuAlumnosCursos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuAlumnosCursos.Click
        Dim form = New AlumnosCursosForm
        form.MdiParent = Me
        form.Show()
    End Sub

    Private Sub uxMenuLlamadas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuLlamadas.Click
        Dim form = New LlamadasForm
        form.MdiParent = Me
        form.Show()
    End Sub

    ''' <summary>
    ''' The handler name differs from the handled item (uxMenuTiposLlamadas). Tag is taken from that
    ''' menu item, so changing the item's Tag in the designer changes what the form receives.
    ''' </summary>
    Private Sub uxMenuTiposDeLlamadas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuTiposLlamadas.Click
        Dim form = New TiposForm
        form.Tag = uxMenuTiposLlamadas.Tag
        form.IdTipoDefinicion = TipoDefinicion.TipoLlamada
        form.Text = uxMenuTiposLlamadas.Text
        form.MdiParent = Me
        form.Show()
    End Sub

    Public Sub uxMenuDocentesCursos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuDocentesCursos.Click
        Dim form = New DocentesCursosForm
        form.MdiParent = Me
        form.Show()
    End Sub

    ''' <summary>
    ''' IdTipoRelacion is left unset here, so the form keeps its own default. The three handlers
    ''' below set it to narrow incidences to one relation kind.
    ''' </summary>
    Public Sub uxMenuIncidencias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuIncidencias.Click
        Dim form = New IncidenciasForm
        form.MdiParent = Me
        form.Show()
    End Sub

    ''' <summary>
    ''' Incidences for groups. Tag and Text come from the menu item, and IdTipoRelacion is assigned
    ''' before Show.
    ''' </summary>
    Public Sub uxMenuIncidenciasCursos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuIncidenciasCursos.Click
        Dim form = New IncidenciasForm
        form.Tag = uxMenuIncidenciasCursos.Tag
        form.Text = uxMenuIncidenciasCursos.Text
        form.MdiParent = Me
        form.IdTipoRelacion = TiposRelacion.Incidencia_Grupo
        form.Show()
    End Sub

    ''' <summary>
    ''' Same as above, but for incidences tied to a student within a group.
    ''' </summary>
    Public Sub uxMenuIncidenciasAlumnosCursos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuIncidenciasAlumnosCursos.Click
        Dim form = New IncidenciasForm
        form.Tag = uxMenuIncidenciasAlumnosCursos.Tag
        form.Text = uxMenuIncidenciasAlumnosCursos.Text
        form.MdiParent = Me
        form.IdTipoRelacion = TiposRelacion.Incidencia_AlumnoGrupo
        form.Show()
    End Sub

    ''' <summary>
    ''' Same as above, but for incidences tied to a teacher within a group.
    ''' </summary>
    Public Sub uxMenuIncidenciasDocentesCursos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuIncidenciasDocentesCursos.Click
        Dim form = New IncidenciasForm
        form.Tag = uxMenuIncidenciasDocentesCursos.Tag
        form.Text = uxMenuIncidenciasDocentesCursos.Text
        form.MdiParent = Me
        form.IdTipoRelacion = TiposRelacion.Incidencia_DocenteGrupo
        form.Show()
    End Sub

    Public Sub uxMenuTiposIncidencias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuTiposIncidencias.Click
        Dim form = New TiposForm
        form.Tag = uxMenuTiposIncidencias.Tag
        form.Text = uxMenuTiposIncidencias.Text
        form.MdiParent = Me
        ' The enum is written fully qualified here, while the other handlers use the unqualified
        ' TipoDefinicion name through the file's imports.
        form.IdTipoDefinicion = RecursosFE.ComunFE.Datos.TipoDefinicion.TipoIncidencia
        form.Show()
    End Sub

    Public Sub uxMenuGestionBonos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuGestionBonos.Click
        Dim form = New GestionBonosForm
        form.MdiParent = Me
        form.Show()
    End Sub

    Public Sub uxMenuConvocatoriasLatam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuConvocatoriasLatam.Click
        Dim form = New ConvocatoriasLatamForm
        form.MdiParent = Me
        form.Show()
    End Sub

    ''' <summary>
    ''' The catalogue opens the general training-actions form with Latam set to True before Show.
    ''' </summary>
    Public Sub uxMenuCatalogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuCatalogo.Click
        Dim form = New AccionesFormativasForm
        form.MdiParent = Me
        form.Latam = True
        form.Show()
    End Sub

    Public Sub uxMenuPreinscriptoresLatam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuPreinscriptoresLatam.Click
        ' Opens the consultants form with Latam set to True before Show.
        Dim form = New ConsultoresForm
        form.MdiParent = Me
        form.Latam = True
        form.Show()
    End Sub

    Public Sub uxMenuEncuestas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuEncuestas.Click
        ' The survey form comes from the shared project. Its tab flags are set before Show: one
        ' tab group is turned off and the business-training group is turned on.
        Dim form = New CompartidoFormacionEmpresarial.EncuestasForm
        form.VerTabGesTelrivel = False
        form.VerTabFormacionEmpresarial = True
        form.MdiParent = Me
        form.Show()
    End Sub

    Public Sub uxMenuDetalleEncuestasCursos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuDetalleEncuestasCursos.Click
        ' Survey detail per course uses the same pair of tab flags as the surveys handler.
        Dim form = New CompartidoFormacionEmpresarial.ControlEncuestasDetalleCursosForm
        form.VerTabGesTelrivel = False
        form.VerTabFormacionEmpresarial = True
        form.MdiParent = Me
        form.Show()
    End Sub

    Public Sub uxMenuControlVersiones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuControlVersiones.Click
        Dim form = New ControlVersionesForm
        form.MdiParent = Me
        form.Show()
    End Sub

    Private Sub uxMenuEditorSeguridad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuEditorSeguridad.Click
        Dim form = New EditorSeguridadForm
        form.MdiParent = Me
        form.Show()
    End Sub

    Private Sub uxMenuManualesAplicacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuManualesAplicacion.Click
        ' Builds the whole report setup in code. No designed grid exists here, so a DataGridView
        ' is created that is never placed on a visible form. It serves only as the data view
        ' handed to InformesImpresion3Form together with an ImpresionInformes2 print
        ' configuration.
        Dim form = New General.InformesImpresion3Form
        Dim impresionInformes2 = New Recursos.ImpresionInformes2.ImpresionInformes2
        Dim tablaGridView = New DataGridView
        Dim columnaGridView As DataGridViewColumn
        ' Crear columnas del hidden DataGridView  
        columnaGridView = New DataGridViewColumn
        With columnaGridView
            ' The id column stays hidden, but it must exist so each row still carries
            ' IdAplicacion.
            .Visible = False
            .Name = "uxColumnIdAplicacion"
            .DataPropertyName = "IdAplicacion"
            .HeaderText = "IdAplicacion"
            .DefaultCellStyle = New DataGridViewCellStyle
            .CellTemplate = New DataGridViewTextBoxCell
        End With
        tablaGridView.Columns.Add(columnaGridView)

        ' The visible column shows the application name from the Nombre field.
        columnaGridView = New DataGridViewColumn
        With columnaGridView
            .Visible = True
            .Name = "uxColumnNombre"
            .DataPropertyName = "Nombre"
            .HeaderText = "Nombre"
            .DefaultCellStyle = New DataGridViewCellStyle
            .CellTemplate = New DataGridViewTextBoxCell
        End With
        tablaGridView.Columns.Add(columnaGridView)

        ' Obtener la tabla de datos 
        Dim tablaDatos = Recursos.Comun.Datos.Select("SeguridadUnificada_Aplicacion_Select", "@IdAplicacion", GLOBAL_IdAplicacion)
        ' The loaded table fills the hidden grid. Because the columns were built above with
        ' DataPropertyName set, Nombre and IdAplicacion land in their matching columns.
        Recursos.Comun.ControlUX.CargaGrid(tablaDatos,
                                  tablaGridView,
                                  False,
                                  Recursos.Comun.ControlUX.MetodoFormato.FormatoSencillo)
        ' Configurar impresión informes 
        With impresionInformes2
            ' The print configuration gets the same table as the grid. CampoId names the field
            ' that identifies each row, and it must match the IdAplicacion column returned by the
            ' query.
            .IdOrigenImpresion = TiposInforme.Aplicaciones
            .DataTableElementosOrigen = tablaDatos
            .CampoId = "IdAplicacion"
            .ConcatenarCampoId = False
            .CampoCodigo = ""
        End With

        With form
            .MostrarOpcionesInformesPersonalizados = False
            .DataGridView = tablaGridView
            .ImpresionInformes = impresionInformes2
            ' The parent is set through GLOBAL_FormularioPrincipalInstancia rather than Me, unlike
            ' every other handler in this class.
            .MdiParent = GLOBAL_FormularioPrincipalInstancia
            .Show()
        End With
    End Sub

    Private Sub uxMenuAplicacionesWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuAplicacionesWeb.Click
        Dim form = New AplicacionesWebForm
        form.MdiParent = Me
        form.Show()
    End Sub

    Private Sub uxMenuPePlataformasElearning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuPePlataformasElearning.Click
        ' This form gets its definition type and its company relation type through the constructor
        ' instead of through properties set afterwards.
        Dim form = New General.PlataformasElearningForm(
            TipoDefinicion.PlataformaElearning,
            TiposRelacion.PlataformaElearning_Empresa)
        form.MdiParent = Me
        form.Show()
    End Sub

    Private Sub uxMenuPeInstanciasPlataformasElearning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuPeInstanciasPlataformasElearning.Click
        ' Same constructor pattern for platform instances, using the instance definition type and
        ' the instance-to-company relation type.
        Dim form = New General.PlataformasElearningInstanciasForm(
            TipoDefinicion.PlataformaElearningInstancia,
            TiposRelacion.PlataformaElearningInstancia_Empresa)
        form.MdiParent = Me
        form.Show()
    End Sub

End Class
