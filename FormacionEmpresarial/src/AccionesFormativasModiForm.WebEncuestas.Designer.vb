#Region " Imports "

Imports System.Data.SqlClient
Imports Recursos
Imports Recursos.Comun.Datos
Imports Recursos.Comun.Modulo
Imports System.Collections.Generic
Imports System.Windows.Forms

#End Region

Partial Public Class AccionesFormativasModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim parametroGuardar9 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim parametroGuardar10 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim parametroGuardar11 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim parametroGuardar19 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim parametroGuardar20 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim parametroGuardar21 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Me.uxfltNombreDiploma.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltNombreDiploma.Name = "uxfltNombreDiploma"
        Me.uxfltNombreDiploma.NombreParametro = "@Nombre"
        Me.uxfltNombreDiploma.Size = New System.Drawing.Size(372, 24)
        Me.uxfltNombreDiploma.TabIndex = 5
        Me.uxfltNombreDiploma.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltNombreDiploma.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Cualquiera
        Me.uxfltNombreDiploma.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxTabPageContenidoTraseraDiploma
        '
        Me.uxTabPageContenidoTraseraDiploma.Controls.Add(Me.uxtxtContenidoTraseraDiploma)
        Me.uxTabPageContenidoTraseraDiploma.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageContenidoTraseraDiploma.Name = "uxTabPageContenidoTraseraDiploma"
        Me.uxTabPageContenidoTraseraDiploma.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageContenidoTraseraDiploma.Size = New System.Drawing.Size(1004, 634)
        Me.uxTabPageContenidoTraseraDiploma.TabIndex = 10
        Me.uxTabPageContenidoTraseraDiploma.Text = "Contenido trasera diploma"
        Me.uxTabPageContenidoTraseraDiploma.UseVisualStyleBackColor = True
        '
        'uxtxtContenidoTraseraDiploma
        '
        Me.uxtxtContenidoTraseraDiploma.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxtxtContenidoTraseraDiploma.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtContenidoTraseraDiploma.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtContenidoTraseraDiploma.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtContenidoTraseraDiploma.Estilo = Recursos.LabelBase.EstiloControl.SoloLectura
        Me.uxtxtContenidoTraseraDiploma.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtContenidoTraseraDiploma.Formato = Nothing
        Me.uxtxtContenidoTraseraDiploma.Label.AutoSize = True
        Me.uxtxtContenidoTraseraDiploma.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtContenidoTraseraDiploma.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxtxtContenidoTraseraDiploma.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtContenidoTraseraDiploma.Label.Name = "uxlblEtiqueta"
        Me.uxtxtContenidoTraseraDiploma.Label.Size = New System.Drawing.Size(158, 13)
        Me.uxtxtContenidoTraseraDiploma.Label.TabIndex = 0
        Me.uxtxtContenidoTraseraDiploma.Label.Text = "Contenidos trasera de diplomas"
        Me.uxtxtContenidoTraseraDiploma.Location = New System.Drawing.Point(25, 16)
        Me.uxtxtContenidoTraseraDiploma.MargenPanelControles = 0
        Me.uxtxtContenidoTraseraDiploma.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtContenidoTraseraDiploma.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtContenidoTraseraDiploma.Multiline = True
        Me.uxtxtContenidoTraseraDiploma.Name = "uxtxtContenidoTraseraDiploma"
        Me.uxtxtContenidoTraseraDiploma.NombreCampo = "ContenidoTraseraDiploma"
        Me.uxtxtContenidoTraseraDiploma.NombreParametro = "@ContenidoTraseraDiploma"
        Me.uxtxtContenidoTraseraDiploma.Size = New System.Drawing.Size(958, 600)
        Me.uxtxtContenidoTraseraDiploma.TabIndex = 19
        Me.uxtxtContenidoTraseraDiploma.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtContenidoTraseraDiploma.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        Me.uxtxtContenidoTraseraDiploma.UtilizarCorrectorOrtografico = True
        '
        'uxTabPageRedAgencias
        '
        Me.uxTabPageRedAgencias.Controls.Add(Me.uxbtnArchivoExaminar)
        Me.uxTabPageRedAgencias.Controls.Add(Me.uxpnlCatalogos)
        Me.uxTabPageRedAgencias.Controls.Add(Me.uxtxtNombreArchivoFichaAccionWeb)
        Me.uxTabPageRedAgencias.Controls.Add(Me.uxnudDiasDuracion)
        Me.uxTabPageRedAgencias.Controls.Add(Me.uxnudNumeroCursosSimultaneos)
        Me.uxTabPageRedAgencias.Controls.Add(Me.uxnudPrecioWeb)
        Me.uxTabPageRedAgencias.Controls.Add(Me.uxcmbPublicarWeb)
        Me.uxTabPageRedAgencias.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageRedAgencias.Name = "uxTabPageRedAgencias"
        Me.uxTabPageRedAgencias.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageRedAgencias.Size = New System.Drawing.Size(1004, 634)
        Me.uxTabPageRedAgencias.TabIndex = 8
        Me.uxTabPageRedAgencias.Text = "Pack Pro"
        Me.uxTabPageRedAgencias.UseVisualStyleBackColor = True
        '
        'uxbtnArchivoExaminar
        '
        Me.uxbtnArchivoExaminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnArchivoExaminar.Location = New System.Drawing.Point(949, 109)
        Me.uxbtnArchivoExaminar.Name = "uxbtnArchivoExaminar"
        Me.uxbtnArchivoExaminar.Size = New System.Drawing.Size(34, 24)
        Me.uxbtnArchivoExaminar.TabIndex = 21
        Me.uxbtnArchivoExaminar.Tag = "CarpetaAmarillaLupa16"
        Me.uxbtnArchivoExaminar.UseVisualStyleBackColor = True
        '
        'uxpnlCatalogos
        '
        Me.uxpnlCatalogos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlCatalogos.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlCatalogos.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.VerOcultarDesasignarTodos
        Me.uxpnlCatalogos.Button = Nothing
        Me.uxpnlCatalogos.CampoIdAsignados = "IdCatalogoAccionFormativa"
        Me.uxpnlCatalogos.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlCatalogos.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlCatalogos.ColumnaIntegridadReferencial = "IdCatalogo"
        Me.uxpnlCatalogos.ColumnasGridAsignados.Add(Me.uxColumnIdCatalogoAccionFormativa)
        Me.uxpnlCatalogos.ColumnasGridAsignados.Add(Me.uxColumnIdCatalogo)
        Me.uxpnlCatalogos.ColumnasGridAsignados.Add(Me.uColumnCatalogo)
        Me.uxpnlCatalogos.ColumnasGridDisponibles.Add(Me.uxColumnIdCatalogoDisponible)
        Me.uxpnlCatalogos.ColumnasGridDisponibles.Add(Me.uxColumnCatalogo)
        Me.uxpnlCatalogos.Cursor = System.Windows.Forms.Cursors.Default
        Me.uxpnlCatalogos.DataTableAsignados = Nothing
        Me.uxpnlCatalogos.DataTableDisponibles = Nothing
        Me.uxpnlCatalogos.GridAsignadosAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlCatalogos.GridAsignadosColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlCatalogos.GridAsignadosMinimunWidth = 0
        Me.uxpnlCatalogos.GridDisponiblesAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlCatalogos.GridDisponiblesColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlCatalogos.GridDisponiblesMinimunWidth = 0
        Me.uxpnlCatalogos.LabelAsignados = "Catálogos asignados (Pack Pro)"
        Me.uxpnlCatalogos.LabelDisponibles = "Catálogos disponibles (Pack Pro)"
        Me.uxpnlCatalogos.Location = New System.Drawing.Point(25, 139)
        Me.uxpnlCatalogos.MinimumSize = New System.Drawing.Size(246, 290)
        Me.uxpnlCatalogos.Name = "uxpnlCatalogos"
        Me.uxpnlCatalogos.ParametroIdAsignados = "@IdCatalogoAccionFormativa"
        parametroGuardar9.NombreColumna = "IdCatalogo"
        parametroGuardar9.NombreParametro = "@IdCatalogo"
        parametroGuardar9.TipoDato = System.Data.SqlDbType.Int
        parametroGuardar9.ValorPorDefecto = Nothing
        parametroGuardar10.NombreColumna = "IdAccionFormativa"
        parametroGuardar10.NombreParametro = "@IdAccionFormativa"
        parametroGuardar10.TipoDato = System.Data.SqlDbType.Int
        parametroGuardar10.ValorPorDefecto = Nothing
        parametroGuardar11.NombreColumna = "IdIdentidad"
        parametroGuardar11.NombreParametro = "@IdIdentidad"
        parametroGuardar11.TipoDato = System.Data.SqlDbType.Int
        parametroGuardar11.ValorPorDefecto = Nothing
        Me.uxpnlCatalogos.ParametrosGuardar.Add(parametroGuardar9)
        Me.uxpnlCatalogos.ParametrosGuardar.Add(parametroGuardar10)
        Me.uxpnlCatalogos.ParametrosGuardar.Add(parametroGuardar11)
        Me.uxpnlCatalogos.ParametrosSelectDisponibles.Add(New SqlClient.SqlParameter("@IdAccionFormativa", SqlDbType.Int, 0, "IdAccionFormativa"))
        Me.uxpnlCatalogos.ProcDeleteAsignados = "up_fe_Catalogos_AccionesFormativas_Delete"
        Me.uxpnlCatalogos.ProcInsertAsignados = "up_fe_Catalogos_AccionesFormativas_Insert"
        Me.uxpnlCatalogos.ProcSelectAsignados = "up_fe_Catalogos_AccionesFormativas_Select"
        Me.uxpnlCatalogos.ProcSelectDisponibles = "up_fe_Catalogos_Select_Disponibles"
        Me.uxpnlCatalogos.Size = New System.Drawing.Size(958, 474)
        Me.uxpnlCatalogos.TabIndex = 20
        '
        'uxColumnIdCatalogoAccionFormativa
        '
        Me.uxColumnIdCatalogoAccionFormativa.DataPropertyName = "IdCatalogoAccionFormativa"
        Me.uxColumnIdCatalogoAccionFormativa.HeaderText = "IdCatalogoAccionFormativa"
        Me.uxColumnIdCatalogoAccionFormativa.Name = "uxColumnIdCatalogoAccionFormativa"
        Me.uxColumnIdCatalogoAccionFormativa.Visible = False
        '
        'uxColumnIdCatalogo
        '
        Me.uxColumnIdCatalogo.DataPropertyName = "IdCatalogo"
        Me.uxColumnIdCatalogo.Name = "uxColumnIdCatalogo"
        Me.uxColumnIdCatalogo.ToolTipText = "IdCatalogo"
        Me.uxColumnIdCatalogo.Visible = False
        '
        'uColumnCatalogo
        '
        Me.uColumnCatalogo.DataPropertyName = "Catalogo"
        Me.uColumnCatalogo.Name = "uColumnCatalogo"
        '
        'uxColumnIdCatalogoDisponible
        '
        Me.uxColumnIdCatalogoDisponible.DataPropertyName = "IdCatalogo"
        Me.uxColumnIdCatalogoDisponible.HeaderText = "IdCatalogoDisponible"
        Me.uxColumnIdCatalogoDisponible.Name = "uxColumnIdCatalogoDisponible"
        Me.uxColumnIdCatalogoDisponible.Visible = False
        '
        'uxColumnCatalogo
        '
        Me.uxColumnCatalogo.DataPropertyName = "Catalogo"
        Me.uxColumnCatalogo.HeaderText = "Catalogo"
        Me.uxColumnCatalogo.Name = "uxColumnCatalogo"
        '
        'uxtxtNombreArchivoFichaAccionWeb
        '
        Me.uxtxtNombreArchivoFichaAccionWeb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtNombreArchivoFichaAccionWeb.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombreArchivoFichaAccionWeb.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtNombreArchivoFichaAccionWeb.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtNombreArchivoFichaAccionWeb.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtNombreArchivoFichaAccionWeb.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtNombreArchivoFichaAccionWeb.Formato = Nothing
        Me.uxtxtNombreArchivoFichaAccionWeb.Label.AutoSize = True
        Me.uxtxtNombreArchivoFichaAccionWeb.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombreArchivoFichaAccionWeb.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxtxtNombreArchivoFichaAccionWeb.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtNombreArchivoFichaAccionWeb.Label.Name = "uxlblEtiqueta"
        Me.uxtxtNombreArchivoFichaAccionWeb.Label.Size = New System.Drawing.Size(169, 13)
        Me.uxtxtNombreArchivoFichaAccionWeb.Label.TabIndex = 0
        Me.uxtxtNombreArchivoFichaAccionWeb.Label.Text = "Nombre del archivo con extensión"
        Me.uxtxtNombreArchivoFichaAccionWeb.Location = New System.Drawing.Point(25, 109)
        Me.uxtxtNombreArchivoFichaAccionWeb.MargenPanelControles = 110
        Me.uxtxtNombreArchivoFichaAccionWeb.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtNombreArchivoFichaAccionWeb.MaxLength = 100
        Me.uxtxtNombreArchivoFichaAccionWeb.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtNombreArchivoFichaAccionWeb.Name = "uxtxtNombreArchivoFichaAccionWeb"
        Me.uxtxtNombreArchivoFichaAccionWeb.NombreCampo = "NombreArchivoFichaAccionWeb"
        Me.uxtxtNombreArchivoFichaAccionWeb.NombreParametro = "@NombreArchivoFichaAccionWeb"
        Me.uxtxtNombreArchivoFichaAccionWeb.Size = New System.Drawing.Size(921, 24)
        Me.uxtxtNombreArchivoFichaAccionWeb.TabIndex = 18
        Me.uxtxtNombreArchivoFichaAccionWeb.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtNombreArchivoFichaAccionWeb.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxnudDiasDuracion
        '
        Me.uxnudDiasDuracion.BackColor = System.Drawing.Color.Transparent
        Me.uxnudDiasDuracion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnudDiasDuracion.DecimalPlaces = 0
        Me.uxnudDiasDuracion.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxnudDiasDuracion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxnudDiasDuracion.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxnudDiasDuracion.Label.AutoSize = True
        Me.uxnudDiasDuracion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnudDiasDuracion.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxnudDiasDuracion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnudDiasDuracion.Label.Name = "uxlblEtiqueta"
        Me.uxnudDiasDuracion.Label.Size = New System.Drawing.Size(89, 13)
        Me.uxnudDiasDuracion.Label.TabIndex = 0
        Me.uxnudDiasDuracion.Label.Text = "Días de duración"
        Me.uxnudDiasDuracion.Location = New System.Drawing.Point(25, 85)
        Me.uxnudDiasDuracion.MargenPanelControles = 60
        Me.uxnudDiasDuracion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnudDiasDuracion.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.uxnudDiasDuracion.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnudDiasDuracion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnudDiasDuracion.Name = "uxnudDiasDuracion"
        Me.uxnudDiasDuracion.NombreCampo = "DiasDuracion"
        Me.uxnudDiasDuracion.NombreParametro = "@DiasDuracion"
        Me.uxnudDiasDuracion.Size = New System.Drawing.Size(249, 24)
        Me.uxnudDiasDuracion.TabIndex = 17
        Me.uxnudDiasDuracion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnudDiasDuracion.ThousandsSeparator = False
        Me.uxnudDiasDuracion.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxnudNumeroCursosSimultaneos
        '
        Me.uxnudNumeroCursosSimultaneos.BackColor = System.Drawing.Color.Transparent
        Me.uxnudNumeroCursosSimultaneos.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnudNumeroCursosSimultaneos.DecimalPlaces = 0
        Me.uxnudNumeroCursosSimultaneos.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxnudNumeroCursosSimultaneos.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxnudNumeroCursosSimultaneos.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxnudNumeroCursosSimultaneos.Label.AutoSize = True
        Me.uxnudNumeroCursosSimultaneos.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnudNumeroCursosSimultaneos.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxnudNumeroCursosSimultaneos.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnudNumeroCursosSimultaneos.Label.Name = "uxlblEtiqueta"
        Me.uxnudNumeroCursosSimultaneos.Label.Size = New System.Drawing.Size(126, 13)
        Me.uxnudNumeroCursosSimultaneos.Label.TabIndex = 0
        Me.uxnudNumeroCursosSimultaneos.Label.Text = "Nº de cursos simultáneos"
        Me.uxnudNumeroCursosSimultaneos.Location = New System.Drawing.Point(25, 61)
        Me.uxnudNumeroCursosSimultaneos.MargenPanelControles = 60
        Me.uxnudNumeroCursosSimultaneos.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnudNumeroCursosSimultaneos.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.uxnudNumeroCursosSimultaneos.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnudNumeroCursosSimultaneos.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnudNumeroCursosSimultaneos.Name = "uxnudNumeroCursosSimultaneos"
        Me.uxnudNumeroCursosSimultaneos.NombreCampo = "NumeroCursosSimultaneos"
        Me.uxnudNumeroCursosSimultaneos.NombreParametro = "@NumeroCursosSimultaneos"
        Me.uxnudNumeroCursosSimultaneos.Size = New System.Drawing.Size(249, 24)
        Me.uxnudNumeroCursosSimultaneos.TabIndex = 16
        Me.uxnudNumeroCursosSimultaneos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnudNumeroCursosSimultaneos.ThousandsSeparator = False
        Me.uxnudNumeroCursosSimultaneos.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxnudPrecioWeb
        '
        Me.uxnudPrecioWeb.BackColor = System.Drawing.Color.Transparent
        Me.uxnudPrecioWeb.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnudPrecioWeb.DecimalPlaces = 2
        Me.uxnudPrecioWeb.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxnudPrecioWeb.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxnudPrecioWeb.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxnudPrecioWeb.Label.AutoSize = True
        Me.uxnudPrecioWeb.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnudPrecioWeb.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxnudPrecioWeb.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnudPrecioWeb.Label.Name = "uxlblEtiqueta"
        Me.uxnudPrecioWeb.Label.Size = New System.Drawing.Size(91, 13)
        Me.uxnudPrecioWeb.Label.TabIndex = 0
        Me.uxnudPrecioWeb.Label.Text = "Precio (€/alumno)"
        Me.uxnudPrecioWeb.Location = New System.Drawing.Point(25, 37)
        Me.uxnudPrecioWeb.MargenPanelControles = 60
        Me.uxnudPrecioWeb.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnudPrecioWeb.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.uxnudPrecioWeb.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnudPrecioWeb.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnudPrecioWeb.Name = "uxnudPrecioWeb"
        Me.uxnudPrecioWeb.NombreCampo = "PrecioWeb"
        Me.uxnudPrecioWeb.NombreParametro = "@PrecioWeb"
        Me.uxnudPrecioWeb.Size = New System.Drawing.Size(249, 24)
        Me.uxnudPrecioWeb.TabIndex = 15
        Me.uxnudPrecioWeb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnudPrecioWeb.ThousandsSeparator = False
        Me.uxnudPrecioWeb.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxcmbPublicarWeb
        '
        Me.uxcmbPublicarWeb.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbPublicarWeb.CargarConSiNo = True
        Me.uxcmbPublicarWeb.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbPublicarWeb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbPublicarWeb.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxcmbPublicarWeb.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxcmbPublicarWeb.FormularioLink = Nothing
        Me.uxcmbPublicarWeb.Label.AutoSize = True
        Me.uxcmbPublicarWeb.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbPublicarWeb.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbPublicarWeb.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbPublicarWeb.Label.Name = "uxlblEtiqueta"
        Me.uxcmbPublicarWeb.Label.Size = New System.Drawing.Size(48, 13)
        Me.uxcmbPublicarWeb.Label.TabIndex = 0
        Me.uxcmbPublicarWeb.Label.Text = "Pack pro"
        Me.uxcmbPublicarWeb.Location = New System.Drawing.Point(25, 13)
        Me.uxcmbPublicarWeb.MargenPanelControles = 60
        Me.uxcmbPublicarWeb.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbPublicarWeb.MiembroMostrar = Nothing
        Me.uxcmbPublicarWeb.MiembroValor = Nothing
        Me.uxcmbPublicarWeb.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbPublicarWeb.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Estandar
        Me.uxcmbPublicarWeb.Name = "uxcmbPublicarWeb"
        Me.uxcmbPublicarWeb.NombreCampo = "PublicarWeb"
        Me.uxcmbPublicarWeb.NombreParametro = "@PublicarWeb"
        Me.uxcmbPublicarWeb.ProcSelect = Nothing
        Me.uxcmbPublicarWeb.Size = New System.Drawing.Size(249, 24)
        Me.uxcmbPublicarWeb.TabIndex = 0
        '
        'uxTabPageContenidosElearning
        '
        Me.uxTabPageContenidosElearning.Controls.Add(Me.uxbtnEliminarContenidoElearning)
        Me.uxTabPageContenidosElearning.Controls.Add(Me.uxbtnAñadirContenidoElearning)
        Me.uxTabPageContenidosElearning.Controls.Add(Me.uxgrdContenidosElearning)
        Me.uxTabPageContenidosElearning.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageContenidosElearning.Name = "uxTabPageContenidosElearning"
        Me.uxTabPageContenidosElearning.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageContenidosElearning.Size = New System.Drawing.Size(1004, 634)
        Me.uxTabPageContenidosElearning.TabIndex = 9
        Me.uxTabPageContenidosElearning.Text = "Contenidos e-learning"
        Me.uxTabPageContenidosElearning.UseVisualStyleBackColor = True
        '
        'uxbtnEliminarContenidoElearning
        '
        Me.uxbtnEliminarContenidoElearning.Location = New System.Drawing.Point(913, 6)
        Me.uxbtnEliminarContenidoElearning.Name = "uxbtnEliminarContenidoElearning"
        Me.uxbtnEliminarContenidoElearning.Size = New System.Drawing.Size(85, 23)
        Me.uxbtnEliminarContenidoElearning.TabIndex = 24
        Me.uxbtnEliminarContenidoElearning.Tag = "Eliminar16"
        Me.uxbtnEliminarContenidoElearning.Text = "Eliminar"
        Me.uxbtnEliminarContenidoElearning.UseVisualStyleBackColor = True
        '
        'uxbtnAñadirContenidoElearning
        '
        Me.uxbtnAñadirContenidoElearning.Location = New System.Drawing.Point(822, 6)
        Me.uxbtnAñadirContenidoElearning.Name = "uxbtnAñadirContenidoElearning"
        Me.uxbtnAñadirContenidoElearning.Size = New System.Drawing.Size(85, 23)
        Me.uxbtnAñadirContenidoElearning.TabIndex = 23
        Me.uxbtnAñadirContenidoElearning.Tag = "Anadir16"
        Me.uxbtnAñadirContenidoElearning.Text = "Añadir"
        Me.uxbtnAñadirContenidoElearning.UseVisualStyleBackColor = True
        '
        'uxgrdContenidosElearning
        '
        Me.uxgrdContenidosElearning.AllowUserToAddRows = False
        Me.uxgrdContenidosElearning.AllowUserToDeleteRows = False
        Me.uxgrdContenidosElearning.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrdContenidosElearning.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.uxgrdContenidosElearning.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnContenidosIdContenidoElearningAccionFormativa, Me.uxColumnContenidosIdContenidoElearning, Me.uxColumnContenidosIdAccionFormativa, Me.uxColumnContenidosNombreContenido, Me.uxColumnContenidosNombreProveedor})
        Me.uxgrdContenidosElearning.Location = New System.Drawing.Point(7, 35)
        Me.uxgrdContenidosElearning.Name = "uxgrdContenidosElearning"
        Me.uxgrdContenidosElearning.RowHeadersWidth = 20
        Me.uxgrdContenidosElearning.Size = New System.Drawing.Size(991, 593)
        Me.uxgrdContenidosElearning.TabIndex = 22
        '
        'uxColumnContenidosIdContenidoElearningAccionFormativa
        '
        Me.uxColumnContenidosIdContenidoElearningAccionFormativa.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnContenidosIdContenidoElearningAccionFormativa.DataPropertyName = "IdContenidoElearningAccionFormativa"
        Me.uxColumnContenidosIdContenidoElearningAccionFormativa.HeaderText = "IdContenidoElearningAccionFormativa"
        Me.uxColumnContenidosIdContenidoElearningAccionFormativa.Name = "uxColumnContenidosIdContenidoElearningAccionFormativa"
        Me.uxColumnContenidosIdContenidoElearningAccionFormativa.Visible = False
        '
        'uxColumnContenidosIdContenidoElearning
        '
        Me.uxColumnContenidosIdContenidoElearning.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnContenidosIdContenidoElearning.DataPropertyName = "IdContenidoElearning"
        Me.uxColumnContenidosIdContenidoElearning.HeaderText = "IdContenidoElearning"
        Me.uxColumnContenidosIdContenidoElearning.Name = "uxColumnContenidosIdContenidoElearning"
        Me.uxColumnContenidosIdContenidoElearning.Visible = False
        '
        'uxColumnContenidosIdAccionFormativa
        '
        Me.uxColumnContenidosIdAccionFormativa.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnContenidosIdAccionFormativa.DataPropertyName = "IdAccionFormativa"
        Me.uxColumnContenidosIdAccionFormativa.HeaderText = "IdAccionFormativa"
        Me.uxColumnContenidosIdAccionFormativa.Name = "uxColumnContenidosIdAccionFormativa"
        Me.uxColumnContenidosIdAccionFormativa.Visible = False
        '
        'uxColumnContenidosNombreContenido
        '
        Me.uxColumnContenidosNombreContenido.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnContenidosNombreContenido.DataPropertyName = "NombreContenido"
        Me.uxColumnContenidosNombreContenido.HeaderText = "Nombre del contenido"
        Me.uxColumnContenidosNombreContenido.Name = "uxColumnContenidosNombreContenido"
        Me.uxColumnContenidosNombreContenido.Width = 545
        '
        'uxColumnContenidosNombreProveedor
        '
        Me.uxColumnContenidosNombreProveedor.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnContenidosNombreProveedor.DataPropertyName = "NombreProveedor"
        Me.uxColumnContenidosNombreProveedor.HeaderText = "Proveedor del contenido"
        Me.uxColumnContenidosNombreProveedor.Name = "uxColumnContenidosNombreProveedor"
        Me.uxColumnContenidosNombreProveedor.Width = 400
        '
        'uxTabPageEncuestas
        '
        Me.uxTabPageEncuestas.Controls.Add(Me.uxpnlEncuestas)
        Me.uxTabPageEncuestas.Controls.Add(Me.GroupBox1)
        Me.uxTabPageEncuestas.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageEncuestas.Name = "uxTabPageEncuestas"
        Me.uxTabPageEncuestas.Size = New System.Drawing.Size(1004, 634)
        Me.uxTabPageEncuestas.TabIndex = 11
        Me.uxTabPageEncuestas.Text = "Encuestas"
        Me.uxTabPageEncuestas.UseVisualStyleBackColor = True
        '
        'uxpnlEncuestas
        '
        Me.uxpnlEncuestas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlEncuestas.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlEncuestas.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.VerOcultarDesasignarTodos
        Me.uxpnlEncuestas.Button = Me.uxbtnBuscarEncuestas
        Me.uxpnlEncuestas.CampoIdAsignados = "IdEncuestaAccion"
        Me.uxpnlEncuestas.CargarDatosAlIniciarAsignados = True
        Me.uxpnlEncuestas.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlEncuestas.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlEncuestas.ColumnaIntegridadReferencial = Nothing
        Me.uxpnlEncuestas.ColumnasGridAsignados.Add(Me.uxColumnEncIdEncuestaAccionAsignados)
        Me.uxpnlEncuestas.ColumnasGridAsignados.Add(Me.uxColumnEncIdEncuestaAsignados)
        Me.uxpnlEncuestas.ColumnasGridAsignados.Add(Me.uxColumnEncIdAccionAsignados)
        Me.uxpnlEncuestas.ColumnasGridAsignados.Add(Me.uxColumnEncEncuestaAsignados)
        Me.uxpnlEncuestas.ColumnasGridAsignados.Add(Me.uxColumnEncAsociadoATextoAsignados)
        Me.uxpnlEncuestas.ColumnasGridAsignados.Add(Me.uxColumnEncRealizadoPorTextoAsignados)
        Me.uxpnlEncuestas.ColumnasGridDisponibles.Add(Me.uxColumnEncIdEncuestaDisponibles)
        Me.uxpnlEncuestas.ColumnasGridDisponibles.Add(Me.uxColumnEncEncuestaDisponibles)
        Me.uxpnlEncuestas.ColumnasGridDisponibles.Add(Me.uxColumnEncAsociadoATextoDisponibles)
        Me.uxpnlEncuestas.ColumnasGridDisponibles.Add(Me.uxColumnEncRealizadoPorTextoDisponibles)
        Me.uxpnlEncuestas.Cursor = System.Windows.Forms.Cursors.Default
        Me.uxpnlEncuestas.DataTableAsignados = Nothing
        Me.uxpnlEncuestas.DataTableDisponibles = Nothing
        Me.uxpnlEncuestas.GridAsignadosAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlEncuestas.GridAsignadosColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlEncuestas.GridAsignadosMinimunWidth = 0
        Me.uxpnlEncuestas.GridDisponiblesAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlEncuestas.GridDisponiblesColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlEncuestas.GridDisponiblesMinimunWidth = 0
        Me.uxpnlEncuestas.LabelAsignados = "Encuestas asignadas"
        Me.uxpnlEncuestas.LabelDisponibles = "Encuestas disponibles"
        Me.uxpnlEncuestas.Location = New System.Drawing.Point(4, 78)
        Me.uxpnlEncuestas.MinimumSize = New System.Drawing.Size(246, 290)
        Me.uxpnlEncuestas.Name = "uxpnlEncuestas"
        Me.uxpnlEncuestas.ParametroIdAsignados = "@IdEncuestaAccion"
        parametroGuardar19.NombreColumna = "IdAccion"
        parametroGuardar19.NombreParametro = "@IdAccion"
        parametroGuardar19.TipoDato = System.Data.SqlDbType.Int
        parametroGuardar19.ValorPorDefecto = Nothing
        parametroGuardar20.NombreColumna = "IdEncuesta"
        parametroGuardar20.NombreParametro = "@IdEncuesta"
        parametroGuardar20.TipoDato = System.Data.SqlDbType.Int
        parametroGuardar20.ValorPorDefecto = Nothing
        parametroGuardar21.NombreColumna = "IdIdentidad"
        parametroGuardar21.NombreParametro = "@IdIdentidad"
        parametroGuardar21.TipoDato = System.Data.SqlDbType.Int
        parametroGuardar21.ValorPorDefecto = Nothing
        Me.uxpnlEncuestas.ParametrosGuardar.Add(parametroGuardar19)
        Me.uxpnlEncuestas.ParametrosGuardar.Add(parametroGuardar20)
        Me.uxpnlEncuestas.ParametrosGuardar.Add(parametroGuardar21)
        Me.uxpnlEncuestas.ProcDeleteAsignados = "up_fe_EncuestasAcciones_Delete"
        Me.uxpnlEncuestas.ProcInsertAsignados = "up_fe_EncuestasAcciones_Insert"
        Me.uxpnlEncuestas.ProcSelectAsignados = "up_fe_EncuestasAcciones_Select"
        Me.uxpnlEncuestas.ProcSelectDisponibles = "up_fe_EncuestasAcciones_Select_Disponibles"
        Me.uxpnlEncuestas.Size = New System.Drawing.Size(996, 553)
        Me.uxpnlEncuestas.TabIndex = 7
        '
        'uxbtnBuscarEncuestas
        '
        Me.uxbtnBuscarEncuestas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarEncuestas.Location = New System.Drawing.Point(930, 14)
        Me.uxbtnBuscarEncuestas.Name = "uxbtnBuscarEncuestas"
        Me.uxbtnBuscarEncuestas.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscarEncuestas.TabIndex = 4
        Me.uxbtnBuscarEncuestas.Tag = "Buscar"
        Me.uxbtnBuscarEncuestas.Text = "Buscar"
        Me.uxbtnBuscarEncuestas.UseVisualStyleBackColor = True
        '
        'uxColumnEncRealizadoPorTextoAsignados
        '
        Me.uxColumnEncRealizadoPorTextoAsignados.DataPropertyName = "RealizadoPorTexto"
        Me.uxColumnEncRealizadoPorTextoAsignados.HeaderText = "Realizado por"
        Me.uxColumnEncRealizadoPorTextoAsignados.Name = "uxColumnEncRealizadoPorTextoAsignados"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.uxfltEncuestasAsociadoA)
        Me.GroupBox1.Controls.Add(Me.uxfltEncuestasRealizadaPor)
        Me.GroupBox1.Controls.Add(Me.uxfltEncuestasNombre)
        Me.GroupBox1.Controls.Add(Me.uxbtnBuscarEncuestas)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(996, 76)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Búsqueda de encuestas"
        '
        'uxfltEncuestasAsociadoA
        '
        Me.uxfltEncuestasAsociadoA.AutoCargarDatos = True
        Me.uxfltEncuestasAsociadoA.BackColor = System.Drawing.Color.Transparent
        Me.uxfltEncuestasAsociadoA.CheckBox.AutoSize = True
        Me.uxfltEncuestasAsociadoA.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltEncuestasAsociadoA.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltEncuestasAsociadoA.CheckBox.Name = "uxchkFiltro"
        Me.uxfltEncuestasAsociadoA.CheckBox.Size = New System.Drawing.Size(78, 17)
        Me.uxfltEncuestasAsociadoA.CheckBox.TabIndex = 0
        Me.uxfltEncuestasAsociadoA.CheckBox.Text = "Asociado a"
        Me.uxfltEncuestasAsociadoA.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltEncuestasAsociadoA.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltEncuestasAsociadoA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltEncuestasAsociadoA.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltEncuestasAsociadoA.Location = New System.Drawing.Point(7, 41)
        Me.uxfltEncuestasAsociadoA.MargenPanelControles = -35
        Me.uxfltEncuestasAsociadoA.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltEncuestasAsociadoA.MiembroMostrar = "Nombre"
        Me.uxfltEncuestasAsociadoA.MiembroValor = "IdTipoEncuestaAsociado"
        Me.uxfltEncuestasAsociadoA.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltEncuestasAsociadoA.Name = "uxfltEncuestasAsociadoA"
        Me.uxfltEncuestasAsociadoA.NombreParametro = "@AsociadoA"
        Me.uxfltEncuestasAsociadoA.ProcSelect = "up_en_TiposEncuesta_AsociadoA_Select_Encuestados"
        Me.uxfltEncuestasAsociadoA.Size = New System.Drawing.Size(170, 24)
        Me.uxfltEncuestasAsociadoA.TabIndex = 6
        '
        'uxfltEncuestasRealizadaPor
        '
        Me.uxfltEncuestasRealizadaPor.AutoCargarDatos = True
        Me.uxfltEncuestasRealizadaPor.BackColor = System.Drawing.Color.Transparent
        Me.uxfltEncuestasRealizadaPor.CheckBox.AutoSize = True
        Me.uxfltEncuestasRealizadaPor.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltEncuestasRealizadaPor.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltEncuestasRealizadaPor.CheckBox.Name = "uxchkFiltro"
        Me.uxfltEncuestasRealizadaPor.CheckBox.Size = New System.Drawing.Size(91, 17)
        Me.uxfltEncuestasRealizadaPor.CheckBox.TabIndex = 0
        Me.uxfltEncuestasRealizadaPor.CheckBox.Text = "Realizada por"
        Me.uxfltEncuestasRealizadaPor.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltEncuestasRealizadaPor.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltEncuestasRealizadaPor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltEncuestasRealizadaPor.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltEncuestasRealizadaPor.Location = New System.Drawing.Point(184, 41)
        Me.uxfltEncuestasRealizadaPor.MargenPanelControles = -20
        Me.uxfltEncuestasRealizadaPor.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltEncuestasRealizadaPor.MiembroMostrar = "Nombre"
        Me.uxfltEncuestasRealizadaPor.MiembroValor = "IdTipoEncuesta"
        Me.uxfltEncuestasRealizadaPor.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltEncuestasRealizadaPor.Name = "uxfltEncuestasRealizadaPor"
        Me.uxfltEncuestasRealizadaPor.NombreParametro = "@RealizadoPor"
        Me.uxfltEncuestasRealizadaPor.ProcSelect = "up_en_TiposEncuesta_Select"
        Me.uxfltEncuestasRealizadaPor.Size = New System.Drawing.Size(185, 24)
        Me.uxfltEncuestasRealizadaPor.TabIndex = 7
        '
        'uxfltEncuestasNombre
        '
        Me.uxfltEncuestasNombre.BackColor = System.Drawing.Color.Transparent
        Me.uxfltEncuestasNombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
    End Sub

End Class
