<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrincipalForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormPrincipal

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents uxMenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents uxMenuArchivo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuAyuda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuConfigurarConexion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuActualizarPrograma As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuAcercaDe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxStatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents uxMenuAyuda1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxStatusLabelServidor As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents uxStatusLabelUsuario As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents uxMenuSalir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents uxStatusLabelAvisos As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents uxMenuCambiarContrasena As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuVentana As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuCascada As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuGeneral As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuMosaicoHorizontal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuMosaicoVertical As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuOrdenarIconos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuControlVersiones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuAccionesFormativas2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuAgrupaciones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuAccionesFormativas1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuDelegaciones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuConsultores As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuDocumentos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuDocumentacion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuEntidadesImpartidoras As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuCambiarFondo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuCursos1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuPresupuestos1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuClientes1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuClientes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuClientesAgrupaciones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuClasificacionContactos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuContactos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuPresupuestos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuPartidasPresupuestos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuCursos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuDocumentacion1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuAccionesFormativas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuDiplomas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuTiposClientes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuDocumentosDiplomasMateriales As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuConfiguracionAccionesFormativas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuTiposAccionesFormativas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuTiposEstados As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuTiposModalidades As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuTiposNivel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuConfiguracionCursos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuTiposEstudios As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuTiposCategoriasProfesionales As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuTiposAreaFuncional As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuTiposGruposCotizacion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuImpresionDocumentosMateriales As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuImpresionDiplomas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuFacturacion1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuFacturacion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuTiposPartidas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuDocumentacionCursos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuDocumentacionAlumnos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuModulosEconomicos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuDatosFTFE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuEnviosMaterial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuCosteMedioHora As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuEstadosInspecciones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuAlertas1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuAlertas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuConfiguracionAlertas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuTiposAlertas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuTiposMedio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuGalvara As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuEditorSeguridad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuAlumnosCursos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuPorcentajeMargen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuLlamadas1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuLlamadas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuConfiguracionLlamadas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuTiposLlamadas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuDocentesCursos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuIncidencias1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuIncidencias As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuConfiguracionIncidencias As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuTiposIncidencias As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuIncidenciasCursos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuIncidenciasAlumnosCursos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuIncidenciasDocentesCursos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuAlumnos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuProgramacionAvisos1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuProgramacionAvisos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuProgramacionAvisosConfiguracion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuProgramacionAvisosTipos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxBarraVentanasAbiertas As Recursos.BarraVentanasAbiertas
    Friend WithEvents uxMenuArchivos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuConfiguracionTipoPropietario As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfiguraciónGeneralToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuArchivos1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuTiposArchivo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuComprasPorInternet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuConvocatorias As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuDocumentacionGeneralRedDeAgencias As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuLatam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuConvocatoriasLatam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuCatalogo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuPreinscriptoresLatam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuGestionBonos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuCnae1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuCnae As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuCnaeGrupos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuCnaeAños As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuEncuestas1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuEncuestas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuDetalleEncuestasCursos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuManualesAplicacion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuAplicacionesWeb As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlataformasElearningToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuPePlataformasElearning As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuPeInstanciasPlataformasElearning As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxMenuPeUsuarios As System.Windows.Forms.ToolStripMenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
