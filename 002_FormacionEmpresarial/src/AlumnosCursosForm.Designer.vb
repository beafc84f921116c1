Partial Class AlumnosCursosForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda
    Implements CompartidoFormacionEmpresarial.Modulo.IFormularioBusquedaRefrescable

#Region " Código generado por el Diseñador de Windows Forms "

    Friend WithEvents uxToolStripContainer As System.Windows.Forms.ToolStripContainer
    Friend WithEvents uxStatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents uxToolStripStatusLabelFiltro As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents uxToolStripStatusLabelRegistros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents uxToolStripProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents uxGroupBoxFiltros As System.Windows.Forms.GroupBox
    Friend WithEvents uxToolStripGeneral As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents uxToolStripButtonSalir As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripDatos As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripButtonFiltrar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonBuscar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonVerDocumentacion As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxbtnBuscar As System.Windows.Forms.Button
    Friend WithEvents uxgrd As System.Windows.Forms.DataGridView
    Friend WithEvents uxFiltroCursos As RecursosFE.FiltroCursos
    Friend WithEvents uxfltAlumno As Recursos.FiltroBuscar
    Friend WithEvents uxfltCliente As Recursos.FiltroBuscar
    Friend WithEvents uxfltDocumentacionPendiente As Recursos.FiltroCombo
    Friend WithEvents uxfltNifAlumno As Recursos.FiltroText
    Friend WithEvents uxToolStripButtonDatosAlumnos As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripPlataforma As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripButtonMatricularAlumno As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonDesmatricularAlumno As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonCambiarContrasenaAlumno As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonBajaAlumnoSinMatricular As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonAltaDocente As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxfltEstadoAlumno As Recursos.FiltroCombo
    Friend WithEvents uxfltEstadoAlumnoPlataforma As Recursos.FiltroCombo
    Friend WithEvents uxToolStripOtros As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripButtonVerIncidencias As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxfltPendienteMatricular As Recursos.FiltroCombo
    Friend WithEvents uxfltConexionPlataforma As Recursos.FiltroCombo
    Friend WithEvents uxcmbConIncidencias As Recursos.FiltroCombo
    Friend WithEvents uxfltAlumnoBonificable As Recursos.FiltroCombo
    Friend WithEvents uxToolStripButtonVerAlertas As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxfltDelegacion As Recursos.FiltroCombo
    Friend WithEvents uxfltConsultor As Recursos.FiltroCombo
    Friend WithEvents uxToolStripButtonLlamadas As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxfltAutorizaComunicacionDatos As Recursos.FiltroCombo
    Friend WithEvents uxfltDeseaPublicidad As Recursos.FiltroCombo
    Friend WithEvents uxfltFechaNegativaLOPD As Recursos.FiltroDateDesdeHasta
    Friend WithEvents uxchkConsultorActivo As System.Windows.Forms.CheckBox
    Friend WithEvents uxchkDelegacionActivo As System.Windows.Forms.CheckBox
    Friend WithEvents uxfltDocentesCurso As Recursos.FiltroText
    Friend WithEvents uxfltIdPreinscriptorLatam As Recursos.FiltroBuscar
    Friend WithEvents uxfltCodigoBono As Recursos.FiltroText
    Friend WithEvents uxcmb As Recursos.FiltroCombo
    Friend WithEvents uxfltCodigoGrupoCliente As Recursos.FiltroText
    Friend WithEvents uxfltCodigoAccionCliente As Recursos.FiltroText
    Friend WithEvents uxColumnIdCurso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdCursoAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ucColumnIdAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdAlumnoPlataforma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdQuavoviaAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoCompleto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnAno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoBono As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoAgrupacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnAgrupacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoAccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDenominacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoAccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnModalidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnHoras As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnHorasAportacionPrivada As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEstado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDelegacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnConsultor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnProvincia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPoblacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaInicio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaFin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoAccionCliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoGrupoCliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreCompletoAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDocumentoAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnUsuarioWebAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnClaveWebAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTelefonoAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
#End Region

End Class
