<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgramacionAvisosForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda20

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim CustomTableRow1 As Recursos.ListBoxI.CustomTableRow = New Recursos.ListBoxI.CustomTableRow
        Dim CustomTableRow6 As Recursos.ListBoxI.CustomTableRow = New Recursos.ListBoxI.CustomTableRow
        Dim CustomTableRow7 As Recursos.ListBoxI.CustomTableRow = New Recursos.ListBoxI.CustomTableRow
        Dim CustomTableRow8 As Recursos.ListBoxI.CustomTableRow = New Recursos.ListBoxI.CustomTableRow
        Dim CustomTableRow9 As Recursos.ListBoxI.CustomTableRow = New Recursos.ListBoxI.CustomTableRow
        Dim CustomTableRow10 As Recursos.ListBoxI.CustomTableRow = New Recursos.ListBoxI.CustomTableRow
        Dim CustomTableRow11 As Recursos.ListBoxI.CustomTableRow = New Recursos.ListBoxI.CustomTableRow
        Dim CustomTableRow12 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow13 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow2 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow3 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow4 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow5 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProgramacionAvisosForm))
        Me.uxToolStripContainer = New System.Windows.Forms.ToolStripContainer
        Me.uxStatusStrip = New System.Windows.Forms.StatusStrip
        Me.uxToolStripStatusLabelFiltro = New System.Windows.Forms.ToolStripStatusLabel
        Me.uxToolStripStatusLabelRegistros = New System.Windows.Forms.ToolStripStatusLabel
        Me.uxToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar
        Me.uxgrd = New System.Windows.Forms.DataGridView
        Me.uxColumnIdAvisoPorMail = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdAvisoPorMailCuenta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTipo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDescripcionCorta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnCuentaCorreo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnListaDestinatarios = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnLunes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnMartes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnMiercoles = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnJueves = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnViernes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnSabado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDomingo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnActivo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnVisible = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTipoEjecucion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxgbxFiltros = New System.Windows.Forms.GroupBox
        Me.uxfltSemana = New Recursos.FiltroList
        Me.uxfltIdTipoAvisoPorMail = New Recursos.FiltroCombo
        Me.uxfltModoEnvio = New Recursos.FiltroCombo
        Me.uxfltDescripcionCorta = New Recursos.FiltroText
        Me.uxfltTextoMail = New Recursos.FiltroText
        Me.uxfltLista = New Recursos.FiltroText
        Me.uxfltActivo = New Recursos.FiltroCombo
        Me.uxfltTipoEjecucion = New Recursos.FiltroCombo
        Me.uxbtnBuscar = New System.Windows.Forms.Button
        Me.uxToolStripDatos = New System.Windows.Forms.ToolStrip
        Me.uxToolStripButtonFiltrar = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonBuscar = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripGeneral = New System.Windows.Forms.ToolStrip
        Me.uxToolStripButtonNuevo = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonVer = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonModificar = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonEliminar = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.uxToolStripButtonSalir = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripOtros = New System.Windows.Forms.ToolStrip
        Me.uxToolStripButtonActivarDesactivar = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonConfigurarSeleccionado = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonConfigurarGeneral = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripContainer.BottomToolStripPanel.SuspendLayout()
        Me.uxToolStripContainer.ContentPanel.SuspendLayout()
        Me.uxToolStripContainer.TopToolStripPanel.SuspendLayout()
        Me.uxToolStripContainer.SuspendLayout()
        Me.uxStatusStrip.SuspendLayout()
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbxFiltros.SuspendLayout()
        Me.uxToolStripDatos.SuspendLayout()
        Me.uxToolStripGeneral.SuspendLayout()
        Me.uxToolStripOtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxToolStripContainer
        '
        Me.uxToolStripContainer.BottomToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uxToolStripContainer.BottomToolStripPanel.Controls.Add(Me.uxStatusStrip)
        Me.uxToolStripContainer.BottomToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'uxToolStripContainer.ContentPanel
        '
        Me.uxToolStripContainer.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.uxToolStripContainer.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxgrd)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxgbxFiltros)
        Me.uxToolStripContainer.ContentPanel.Size = New System.Drawing.Size(1016, 685)
        Me.uxToolStripContainer.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'uxToolStripContainer.LeftToolStripPanel
        '
        Me.uxToolStripContainer.LeftToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uxToolStripContainer.LeftToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripContainer.LeftToolStripPanelVisible = False
        Me.uxToolStripContainer.Location = New System.Drawing.Point(0, 0)
        Me.uxToolStripContainer.Name = "uxToolStripContainer"
        '
        'uxToolStripContainer.RightToolStripPanel
        '
        Me.uxToolStripContainer.RightToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uxToolStripContainer.RightToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripContainer.RightToolStripPanelVisible = False
        Me.uxToolStripContainer.Size = New System.Drawing.Size(1016, 734)
        Me.uxToolStripContainer.TabIndex = 0
        Me.uxToolStripContainer.Text = "ToolStripContainer1"
        '
        'uxToolStripContainer.TopToolStripPanel
        '
        Me.uxToolStripContainer.TopToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uxToolStripContainer.TopToolStripPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripDatos)
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripGeneral)
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripOtros)
        Me.uxToolStripContainer.TopToolStripPanel.MaximumSize = New System.Drawing.Size(0, 55)
        Me.uxToolStripContainer.TopToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'uxStatusStrip
        '
        Me.uxStatusStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.uxStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripStatusLabelFiltro, Me.uxToolStripStatusLabelRegistros, Me.uxToolStripProgressBar})
        Me.uxStatusStrip.Location = New System.Drawing.Point(0, 0)
        Me.uxStatusStrip.Name = "uxStatusStrip"
        Me.uxStatusStrip.ShowItemToolTips = True
        Me.uxStatusStrip.Size = New System.Drawing.Size(1016, 22)
        Me.uxStatusStrip.TabIndex = 0
        '
        'uxToolStripStatusLabelFiltro
        '
        Me.uxToolStripStatusLabelFiltro.AutoToolTip = True
        Me.uxToolStripStatusLabelFiltro.BackColor = System.Drawing.SystemColors.Control
        Me.uxToolStripStatusLabelFiltro.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.uxToolStripStatusLabelFiltro.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedOuter
        Me.uxToolStripStatusLabelFiltro.Name = "uxToolStripStatusLabelFiltro"
        Me.uxToolStripStatusLabelFiltro.Size = New System.Drawing.Size(719, 17)
        Me.uxToolStripStatusLabelFiltro.Spring = True
        Me.uxToolStripStatusLabelFiltro.Text = "Sin filtro"
        Me.uxToolStripStatusLabelFiltro.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'uxToolStripStatusLabelRegistros
        '
        Me.uxToolStripStatusLabelRegistros.AutoSize = False
        Me.uxToolStripStatusLabelRegistros.BackColor = System.Drawing.SystemColors.Control
        Me.uxToolStripStatusLabelRegistros.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.uxToolStripStatusLabelRegistros.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedOuter
        Me.uxToolStripStatusLabelRegistros.Name = "uxToolStripStatusLabelRegistros"
        Me.uxToolStripStatusLabelRegistros.Size = New System.Drawing.Size(180, 17)
        Me.uxToolStripStatusLabelRegistros.Text = "Mostrando 0 registro(s)"
        Me.uxToolStripStatusLabelRegistros.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'uxToolStripProgressBar
        '
        Me.uxToolStripProgressBar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.uxToolStripProgressBar.AutoSize = False
        Me.uxToolStripProgressBar.Name = "uxToolStripProgressBar"
        Me.uxToolStripProgressBar.Size = New System.Drawing.Size(100, 16)
        '
        'uxgrd
        '
        Me.uxgrd.AllowUserToAddRows = False
        Me.uxgrd.AllowUserToDeleteRows = False
        Me.uxgrd.AllowUserToResizeRows = False
        Me.uxgrd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrd.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdAvisoPorMail, Me.uxColumnIdAvisoPorMailCuenta, Me.uxColumnTipo, Me.uxColumnDescripcionCorta, Me.uxColumnCuentaCorreo, Me.uxColumnListaDestinatarios, Me.uxColumnLunes, Me.uxColumnMartes, Me.uxColumnMiercoles, Me.uxColumnJueves, Me.uxColumnViernes, Me.uxColumnSabado, Me.uxColumnDomingo, Me.uxColumnActivo, Me.uxColumnVisible, Me.uxColumnTipoEjecucion})
        Me.uxgrd.ContextMenuStrip = Me.uxMenuGrid
        Me.uxgrd.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrd.Location = New System.Drawing.Point(3, 107)
        Me.uxgrd.MultiSelect = False
        Me.uxgrd.Name = "uxgrd"
        Me.uxgrd.ReadOnly = True
        Me.uxgrd.RowHeadersWidth = 21
        Me.uxgrd.Size = New System.Drawing.Size(1006, 571)
        Me.uxgrd.TabIndex = 1
        '
        'uxColumnIdAvisoPorMail
        '
        Me.uxColumnIdAvisoPorMail.DataPropertyName = "IdAvisoPorMail"
        Me.uxColumnIdAvisoPorMail.HeaderText = "IdAvisoPorMail"
        Me.uxColumnIdAvisoPorMail.Name = "uxColumnIdAvisoPorMail"
        Me.uxColumnIdAvisoPorMail.ReadOnly = True
        Me.uxColumnIdAvisoPorMail.Visible = False
        '
        'uxColumnIdAvisoPorMailCuenta
        '
        Me.uxColumnIdAvisoPorMailCuenta.DataPropertyName = "IdAvisoPorMailCuenta"
        Me.uxColumnIdAvisoPorMailCuenta.HeaderText = "IdAvisoPorMailCuenta"
        Me.uxColumnIdAvisoPorMailCuenta.Name = "uxColumnIdAvisoPorMailCuenta"
        Me.uxColumnIdAvisoPorMailCuenta.ReadOnly = True
        Me.uxColumnIdAvisoPorMailCuenta.Visible = False
        '
        'uxColumnTipo
        '
        Me.uxColumnTipo.DataPropertyName = "Tipo"
        Me.uxColumnTipo.FillWeight = 81.73735!
        Me.uxColumnTipo.HeaderText = "Tipo"
        Me.uxColumnTipo.Name = "uxColumnTipo"
        Me.uxColumnTipo.ReadOnly = True
        Me.uxColumnTipo.Width = 116
        '
        'uxColumnDescripcionCorta
        '
        Me.uxColumnDescripcionCorta.DataPropertyName = "DescripcionCorta"
        Me.uxColumnDescripcionCorta.FillWeight = 81.73735!
        Me.uxColumnDescripcionCorta.HeaderText = "Descripción (corta)"
        Me.uxColumnDescripcionCorta.Name = "uxColumnDescripcionCorta"
        Me.uxColumnDescripcionCorta.ReadOnly = True
        Me.uxColumnDescripcionCorta.Width = 250
        '
        'uxColumnCuentaCorreo
        '
        Me.uxColumnCuentaCorreo.DataPropertyName = "CuentaCorreo"
        Me.uxColumnCuentaCorreo.FillWeight = 81.73735!
        Me.uxColumnCuentaCorreo.HeaderText = "Cuenta correo utilizada"
        Me.uxColumnCuentaCorreo.Name = "uxColumnCuentaCorreo"
        Me.uxColumnCuentaCorreo.ReadOnly = True
        Me.uxColumnCuentaCorreo.Width = 150
        '
        'uxColumnListaDestinatarios
        '
        Me.uxColumnListaDestinatarios.DataPropertyName = "ListaDestinatarios"
        Me.uxColumnListaDestinatarios.FillWeight = 81.73735!
        Me.uxColumnListaDestinatarios.HeaderText = "Lista destinatarios"
        Me.uxColumnListaDestinatarios.Name = "uxColumnListaDestinatarios"
        Me.uxColumnListaDestinatarios.ReadOnly = True
        Me.uxColumnListaDestinatarios.Width = 300
        '
        'uxColumnLunes
        '
        Me.uxColumnLunes.DataPropertyName = "Lunes"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.uxColumnLunes.DefaultCellStyle = DataGridViewCellStyle1
        Me.uxColumnLunes.FillWeight = 81.73735!
        Me.uxColumnLunes.HeaderText = "L"
        Me.uxColumnLunes.Name = "uxColumnLunes"
        Me.uxColumnLunes.ReadOnly = True
        Me.uxColumnLunes.Width = 18
        '
        'uxColumnMartes
        '
        Me.uxColumnMartes.DataPropertyName = "Martes"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.uxColumnMartes.DefaultCellStyle = DataGridViewCellStyle2
        Me.uxColumnMartes.FillWeight = 81.73735!
        Me.uxColumnMartes.HeaderText = "M"
        Me.uxColumnMartes.Name = "uxColumnMartes"
        Me.uxColumnMartes.ReadOnly = True
        Me.uxColumnMartes.Width = 18
        '
        'uxColumnMiercoles
        '
        Me.uxColumnMiercoles.DataPropertyName = "Miercoles"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.uxColumnMiercoles.DefaultCellStyle = DataGridViewCellStyle3
        Me.uxColumnMiercoles.FillWeight = 81.73735!
        Me.uxColumnMiercoles.HeaderText = "X"
        Me.uxColumnMiercoles.Name = "uxColumnMiercoles"
        Me.uxColumnMiercoles.ReadOnly = True
        Me.uxColumnMiercoles.Width = 18
        '
        'uxColumnJueves
        '
        Me.uxColumnJueves.DataPropertyName = "Jueves"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.uxColumnJueves.DefaultCellStyle = DataGridViewCellStyle4
        Me.uxColumnJueves.FillWeight = 81.73735!
        Me.uxColumnJueves.HeaderText = "J"
        Me.uxColumnJueves.Name = "uxColumnJueves"
        Me.uxColumnJueves.ReadOnly = True
        Me.uxColumnJueves.Width = 18
        '
        'uxColumnViernes
        '
        Me.uxColumnViernes.DataPropertyName = "Viernes"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.uxColumnViernes.DefaultCellStyle = DataGridViewCellStyle5
        Me.uxColumnViernes.FillWeight = 79.18782!
        Me.uxColumnViernes.HeaderText = "V"
        Me.uxColumnViernes.Name = "uxColumnViernes"
        Me.uxColumnViernes.ReadOnly = True
        Me.uxColumnViernes.Width = 18
        '
        'uxColumnSabado
        '
        Me.uxColumnSabado.DataPropertyName = "Sabado"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.uxColumnSabado.DefaultCellStyle = DataGridViewCellStyle6
        Me.uxColumnSabado.FillWeight = 79.35606!
        Me.uxColumnSabado.HeaderText = "S"
        Me.uxColumnSabado.Name = "uxColumnSabado"
        Me.uxColumnSabado.ReadOnly = True
        Me.uxColumnSabado.Width = 18
        '
        'uxColumnDomingo
        '
        Me.uxColumnDomingo.DataPropertyName = "Domingo"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.uxColumnDomingo.DefaultCellStyle = DataGridViewCellStyle7
        Me.uxColumnDomingo.FillWeight = 81.73735!
        Me.uxColumnDomingo.HeaderText = "D"
        Me.uxColumnDomingo.Name = "uxColumnDomingo"
        Me.uxColumnDomingo.ReadOnly = True
        Me.uxColumnDomingo.Width = 18
        '
        'uxColumnActivo
        '
        Me.uxColumnActivo.DataPropertyName = "ActivoSN"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.uxColumnActivo.DefaultCellStyle = DataGridViewCellStyle8
        Me.uxColumnActivo.FillWeight = 305.82!
        Me.uxColumnActivo.HeaderText = "Activo"
        Me.uxColumnActivo.Name = "uxColumnActivo"
        Me.uxColumnActivo.ReadOnly = True
        Me.uxColumnActivo.Width = 40
        '
        'uxColumnVisible
        '
        Me.uxColumnVisible.DataPropertyName = "Visible"
        Me.uxColumnVisible.HeaderText = "Visible"
        Me.uxColumnVisible.Name = "uxColumnVisible"
        Me.uxColumnVisible.ReadOnly = True
        Me.uxColumnVisible.Visible = False
        '
        'uxColumnTipoEjecucion
        '
        Me.uxColumnTipoEjecucion.DataPropertyName = "TipoEjecucion"
        Me.uxColumnTipoEjecucion.HeaderText = "TipoEjecucion"
        Me.uxColumnTipoEjecucion.Name = "uxColumnTipoEjecucion"
        Me.uxColumnTipoEjecucion.ReadOnly = True
        Me.uxColumnTipoEjecucion.Visible = False
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.Grid = Me.uxgrd
        Me.uxMenuGrid.IntegrarMenuAcciones = True
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(61, 4)
        '
        'uxgbxFiltros
        '
        Me.uxgbxFiltros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxFiltros.BackColor = System.Drawing.SystemColors.Control
        Me.uxgbxFiltros.Controls.Add(Me.uxfltSemana)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltIdTipoAvisoPorMail)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltModoEnvio)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltDescripcionCorta)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltTextoMail)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltLista)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltActivo)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltTipoEjecucion)
        Me.uxgbxFiltros.Controls.Add(Me.uxbtnBuscar)
        Me.uxgbxFiltros.Location = New System.Drawing.Point(3, 3)
        Me.uxgbxFiltros.Name = "uxgbxFiltros"
        Me.uxgbxFiltros.Size = New System.Drawing.Size(1006, 98)
        Me.uxgbxFiltros.TabIndex = 0
        Me.uxgbxFiltros.TabStop = False
        '
        'uxfltSemana
        '
        Me.uxfltSemana.BackColor = System.Drawing.Color.Transparent
        Me.uxfltSemana.CheckBox.AutoSize = True
        Me.uxfltSemana.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltSemana.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltSemana.CheckBox.Name = "uxchkFiltro"
        Me.uxfltSemana.CheckBox.Size = New System.Drawing.Size(46, 17)
        Me.uxfltSemana.CheckBox.TabIndex = 0
        Me.uxfltSemana.CheckBox.Text = "Días"
        Me.uxfltSemana.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltSemana.ColorFoco = System.Drawing.Color.LightCyan
        CustomTableRow1.Nombre = "Lunes"
        CustomTableRow1.Valor = 0
        CustomTableRow6.Nombre = "Martes"
        CustomTableRow6.Valor = 1
        CustomTableRow7.Nombre = "Miércoles"
        CustomTableRow7.Valor = 2
        CustomTableRow8.Nombre = "Jueves"
        CustomTableRow8.Valor = 3
        CustomTableRow9.Nombre = "Viernes"
        CustomTableRow9.Valor = 4
        CustomTableRow10.Nombre = "Sábado"
        CustomTableRow10.Valor = 5
        CustomTableRow11.Nombre = "Domingo"
        CustomTableRow11.Valor = 6
        Me.uxfltSemana.CustomTable.Add(CustomTableRow1)
        Me.uxfltSemana.CustomTable.Add(CustomTableRow6)
        Me.uxfltSemana.CustomTable.Add(CustomTableRow7)
        Me.uxfltSemana.CustomTable.Add(CustomTableRow8)
        Me.uxfltSemana.CustomTable.Add(CustomTableRow9)
        Me.uxfltSemana.CustomTable.Add(CustomTableRow10)
        Me.uxfltSemana.CustomTable.Add(CustomTableRow11)
        Me.uxfltSemana.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltSemana.GenerarCadenaFiltrado = False
        Me.uxfltSemana.GenerarParametros = False
        Me.uxfltSemana.Location = New System.Drawing.Point(768, 17)
        Me.uxfltSemana.MargenPanelControles = -60
        Me.uxfltSemana.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltSemana.MiembroMostrar = Nothing
        Me.uxfltSemana.MiembroValor = Nothing
        Me.uxfltSemana.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltSemana.Name = "uxfltSemana"
        Me.uxfltSemana.NombreParametro = "@IdPrueba"
        Me.uxfltSemana.ProcSelect = Nothing
        Me.uxfltSemana.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxfltSemana.Size = New System.Drawing.Size(152, 72)
        Me.uxfltSemana.TabIndex = 7
        Me.uxfltSemana.UsarCustomTable = True
        '
        'uxfltIdTipoAvisoPorMail
        '
        Me.uxfltIdTipoAvisoPorMail.AutoCargarDatos = True
        Me.uxfltIdTipoAvisoPorMail.BackColor = System.Drawing.Color.Transparent
        Me.uxfltIdTipoAvisoPorMail.CheckBox.AutoSize = True
        Me.uxfltIdTipoAvisoPorMail.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltIdTipoAvisoPorMail.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltIdTipoAvisoPorMail.CheckBox.Name = "uxchkFiltro"
        Me.uxfltIdTipoAvisoPorMail.CheckBox.Size = New System.Drawing.Size(46, 17)
        Me.uxfltIdTipoAvisoPorMail.CheckBox.TabIndex = 0
        Me.uxfltIdTipoAvisoPorMail.CheckBox.Text = "Tipo"
        Me.uxfltIdTipoAvisoPorMail.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltIdTipoAvisoPorMail.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltIdTipoAvisoPorMail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltIdTipoAvisoPorMail.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltIdTipoAvisoPorMail.Location = New System.Drawing.Point(14, 17)
        Me.uxfltIdTipoAvisoPorMail.MargenPanelControles = 0
        Me.uxfltIdTipoAvisoPorMail.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltIdTipoAvisoPorMail.MiembroMostrar = "Nombre"
        Me.uxfltIdTipoAvisoPorMail.MiembroValor = "IdTipoAvisoPorMail"
        Me.uxfltIdTipoAvisoPorMail.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltIdTipoAvisoPorMail.Name = "uxfltIdTipoAvisoPorMail"
        Me.uxfltIdTipoAvisoPorMail.NombreParametro = "@IdTipoAvisoPorMail"
        Me.uxfltIdTipoAvisoPorMail.ProcSelect = "up_fe_avisosPorMailTipos_Select"
        Me.uxfltIdTipoAvisoPorMail.Size = New System.Drawing.Size(250, 24)
        Me.uxfltIdTipoAvisoPorMail.TabIndex = 0
        Me.uxfltIdTipoAvisoPorMail.UsarComboEscribe = True
        '
        'uxfltModoEnvio
        '
        Me.uxfltModoEnvio.BackColor = System.Drawing.Color.Transparent
        Me.uxfltModoEnvio.CheckBox.AutoSize = True
        Me.uxfltModoEnvio.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltModoEnvio.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltModoEnvio.CheckBox.Name = "uxchkFiltro"
        Me.uxfltModoEnvio.CheckBox.Size = New System.Drawing.Size(96, 17)
        Me.uxfltModoEnvio.CheckBox.TabIndex = 0
        Me.uxfltModoEnvio.CheckBox.Text = "Modo de envío"
        Me.uxfltModoEnvio.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltModoEnvio.ColorFoco = System.Drawing.Color.LightCyan
        CustomTableRow12.Nombre = "Mail"
        CustomTableRow12.Valor = 0
        CustomTableRow13.Nombre = "SMS"
        CustomTableRow13.Valor = 1
        CustomTableRow2.Nombre = "Fax"
        CustomTableRow2.Valor = 2
        CustomTableRow3.Nombre = "Alerta"
        CustomTableRow3.Valor = 3
        Me.uxfltModoEnvio.CustomTable.Add(CustomTableRow12)
        Me.uxfltModoEnvio.CustomTable.Add(CustomTableRow13)
        Me.uxfltModoEnvio.CustomTable.Add(CustomTableRow2)
        Me.uxfltModoEnvio.CustomTable.Add(CustomTableRow3)
        Me.uxfltModoEnvio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltModoEnvio.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltModoEnvio.Location = New System.Drawing.Point(14, 65)
        Me.uxfltModoEnvio.MargenPanelControles = 0
        Me.uxfltModoEnvio.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltModoEnvio.MiembroMostrar = Nothing
        Me.uxfltModoEnvio.MiembroValor = Nothing
        Me.uxfltModoEnvio.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltModoEnvio.Name = "uxfltModoEnvio"
        Me.uxfltModoEnvio.NombreParametro = "@ModoEnvio"
        Me.uxfltModoEnvio.ProcSelect = Nothing
        Me.uxfltModoEnvio.Size = New System.Drawing.Size(223, 24)
        Me.uxfltModoEnvio.TabIndex = 2
        Me.uxfltModoEnvio.UsarComboEscribe = True
        Me.uxfltModoEnvio.UsarCustomTable = True
        '
        'uxfltDescripcionCorta
        '
        Me.uxfltDescripcionCorta.BackColor = System.Drawing.Color.Transparent
        Me.uxfltDescripcionCorta.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltDescripcionCorta.CheckBox.AutoSize = True
        Me.uxfltDescripcionCorta.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltDescripcionCorta.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltDescripcionCorta.CheckBox.Name = "uxchkFiltro"
        Me.uxfltDescripcionCorta.CheckBox.Size = New System.Drawing.Size(80, 17)
        Me.uxfltDescripcionCorta.CheckBox.TabIndex = 0
        Me.uxfltDescripcionCorta.CheckBox.Text = "Descripción"
        Me.uxfltDescripcionCorta.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltDescripcionCorta.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltDescripcionCorta.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltDescripcionCorta.Location = New System.Drawing.Point(282, 17)
        Me.uxfltDescripcionCorta.MargenPanelControles = -30
        Me.uxfltDescripcionCorta.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltDescripcionCorta.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltDescripcionCorta.Name = "uxfltDescripcionCorta"
        Me.uxfltDescripcionCorta.NombreParametro = "@DescripcionCorta"
        Me.uxfltDescripcionCorta.Size = New System.Drawing.Size(250, 24)
        Me.uxfltDescripcionCorta.TabIndex = 3
        Me.uxfltDescripcionCorta.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltDescripcionCorta.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Contiene
        Me.uxfltDescripcionCorta.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxfltTextoMail
        '
        Me.uxfltTextoMail.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTextoMail.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltTextoMail.CheckBox.AutoSize = True
        Me.uxfltTextoMail.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTextoMail.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltTextoMail.CheckBox.Name = "uxchkFiltro"
        Me.uxfltTextoMail.CheckBox.Size = New System.Drawing.Size(82, 17)
        Me.uxfltTextoMail.CheckBox.TabIndex = 0
        Me.uxfltTextoMail.CheckBox.Text = "Texto aviso"
        Me.uxfltTextoMail.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltTextoMail.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltTextoMail.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltTextoMail.Location = New System.Drawing.Point(282, 41)
        Me.uxfltTextoMail.MargenPanelControles = -30
        Me.uxfltTextoMail.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltTextoMail.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltTextoMail.Name = "uxfltTextoMail"
        Me.uxfltTextoMail.NombreParametro = "@TextoMail"
        Me.uxfltTextoMail.Size = New System.Drawing.Size(250, 48)
        Me.uxfltTextoMail.TabIndex = 4
        Me.uxfltTextoMail.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltTextoMail.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Contiene
        Me.uxfltTextoMail.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxfltLista
        '
        Me.uxfltLista.BackColor = System.Drawing.Color.Transparent
        Me.uxfltLista.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltLista.CheckBox.AutoSize = True
        Me.uxfltLista.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltLista.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltLista.CheckBox.Name = "uxchkFiltro"
        Me.uxfltLista.CheckBox.Size = New System.Drawing.Size(106, 17)
        Me.uxfltLista.CheckBox.TabIndex = 0
        Me.uxfltLista.CheckBox.Text = "Lista correos/tlfs"
        Me.uxfltLista.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltLista.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltLista.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltLista.Location = New System.Drawing.Point(14, 41)
        Me.uxfltLista.MargenPanelControles = 0
        Me.uxfltLista.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltLista.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltLista.Name = "uxfltLista"
        Me.uxfltLista.NombreParametro = "@Lista"
        Me.uxfltLista.Size = New System.Drawing.Size(250, 24)
        Me.uxfltLista.TabIndex = 1
        Me.uxfltLista.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltLista.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Contiene
        Me.uxfltLista.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxfltActivo
        '
        Me.uxfltActivo.BackColor = System.Drawing.Color.Transparent
        Me.uxfltActivo.CargarConSiNo = True
        Me.uxfltActivo.CheckBox.AutoSize = True
        Me.uxfltActivo.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltActivo.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltActivo.CheckBox.Name = "uxchkFiltro"
        Me.uxfltActivo.CheckBox.Size = New System.Drawing.Size(56, 17)
        Me.uxfltActivo.CheckBox.TabIndex = 0
        Me.uxfltActivo.CheckBox.Text = "Activo"
        Me.uxfltActivo.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltActivo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltActivo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltActivo.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltActivo.Location = New System.Drawing.Point(551, 17)
        Me.uxfltActivo.MargenPanelControles = -40
        Me.uxfltActivo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltActivo.MiembroMostrar = Nothing
        Me.uxfltActivo.MiembroValor = Nothing
        Me.uxfltActivo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltActivo.Name = "uxfltActivo"
        Me.uxfltActivo.NombreParametro = "@Activo"
        Me.uxfltActivo.ProcSelect = Nothing
        Me.uxfltActivo.Size = New System.Drawing.Size(141, 24)
        Me.uxfltActivo.TabIndex = 5
        '
        'uxfltTipoEjecucion
        '
        Me.uxfltTipoEjecucion.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoEjecucion.CheckBox.AutoSize = True
        Me.uxfltTipoEjecucion.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoEjecucion.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltTipoEjecucion.CheckBox.Name = "uxchkFiltro"
        Me.uxfltTipoEjecucion.CheckBox.Size = New System.Drawing.Size(71, 17)
        Me.uxfltTipoEjecucion.CheckBox.TabIndex = 0
        Me.uxfltTipoEjecucion.CheckBox.Text = "Ejecución"
        Me.uxfltTipoEjecucion.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltTipoEjecucion.ColorFoco = System.Drawing.Color.LightCyan
        CustomTableRow4.Nombre = "Periódica"
        CustomTableRow4.Valor = 1
        CustomTableRow5.Nombre = "Por evento"
        CustomTableRow5.Valor = 2
        Me.uxfltTipoEjecucion.CustomTable.Add(CustomTableRow4)
        Me.uxfltTipoEjecucion.CustomTable.Add(CustomTableRow5)
        Me.uxfltTipoEjecucion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltTipoEjecucion.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltTipoEjecucion.Location = New System.Drawing.Point(551, 41)
        Me.uxfltTipoEjecucion.MargenPanelControles = -40
        Me.uxfltTipoEjecucion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltTipoEjecucion.MiembroMostrar = Nothing
        Me.uxfltTipoEjecucion.MiembroValor = Nothing
        Me.uxfltTipoEjecucion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltTipoEjecucion.Name = "uxfltTipoEjecucion"
        Me.uxfltTipoEjecucion.NombreParametro = "@TipoEjecucion"
        Me.uxfltTipoEjecucion.ProcSelect = Nothing
        Me.uxfltTipoEjecucion.Size = New System.Drawing.Size(200, 24)
        Me.uxfltTipoEjecucion.TabIndex = 6
        Me.uxfltTipoEjecucion.UsarComboEscribe = True
        Me.uxfltTipoEjecucion.UsarCustomTable = True
        '
        'uxbtnBuscar
        '
        Me.uxbtnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscar.Location = New System.Drawing.Point(939, 37)
        Me.uxbtnBuscar.Name = "uxbtnBuscar"
        Me.uxbtnBuscar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uxbtnBuscar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscar.TabIndex = 8
        Me.uxbtnBuscar.Tag = "Buscar"
        Me.uxbtnBuscar.Text = "Buscar"
        Me.uxbtnBuscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.uxbtnBuscar.UseVisualStyleBackColor = True
        '
        'uxToolStripDatos
        '
        Me.uxToolStripDatos.BackgroundImage = CType(resources.GetObject("uxToolStripDatos.BackgroundImage"), System.Drawing.Image)
        Me.uxToolStripDatos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripDatos.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripDatos.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripDatos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonFiltrar, Me.uxToolStripButtonBuscar})
        Me.uxToolStripDatos.Location = New System.Drawing.Point(134, 0)
        Me.uxToolStripDatos.Name = "uxToolStripDatos"
        Me.uxToolStripDatos.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripDatos.Size = New System.Drawing.Size(51, 27)
        Me.uxToolStripDatos.TabIndex = 0
        Me.uxToolStripDatos.Text = "Datos"
        '
        'uxToolStripButtonFiltrar
        '
        Me.uxToolStripButtonFiltrar.AutoSize = False
        Me.uxToolStripButtonFiltrar.AutoToolTip = False
        Me.uxToolStripButtonFiltrar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonFiltrar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonFiltrar.Name = "uxToolStripButtonFiltrar"
        Me.uxToolStripButtonFiltrar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonFiltrar.Text = "CheckSi16"
        Me.uxToolStripButtonFiltrar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonFiltrar.ToolTipText = "Mostrar/Ocultar Filtros"
        '
        'uxToolStripButtonBuscar
        '
        Me.uxToolStripButtonBuscar.AutoSize = False
        Me.uxToolStripButtonBuscar.AutoToolTip = False
        Me.uxToolStripButtonBuscar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonBuscar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonBuscar.Name = "uxToolStripButtonBuscar"
        Me.uxToolStripButtonBuscar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonBuscar.Text = "Buscar16"
        Me.uxToolStripButtonBuscar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonBuscar.ToolTipText = "Buscar"
        '
        'uxToolStripGeneral
        '
        Me.uxToolStripGeneral.BackgroundImage = CType(resources.GetObject("uxToolStripGeneral.BackgroundImage"), System.Drawing.Image)
        Me.uxToolStripGeneral.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripGeneral.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripGeneral.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripGeneral.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonNuevo, Me.uxToolStripButtonVer, Me.uxToolStripButtonModificar, Me.uxToolStripButtonEliminar, Me.uxToolStripSeparator, Me.uxToolStripButtonSalir})
        Me.uxToolStripGeneral.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.uxToolStripGeneral.Location = New System.Drawing.Point(188, 0)
        Me.uxToolStripGeneral.Name = "uxToolStripGeneral"
        Me.uxToolStripGeneral.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripGeneral.Size = New System.Drawing.Size(128, 27)
        Me.uxToolStripGeneral.TabIndex = 1
        Me.uxToolStripGeneral.Text = "General"
        '
        'uxToolStripButtonNuevo
        '
        Me.uxToolStripButtonNuevo.AutoSize = False
        Me.uxToolStripButtonNuevo.AutoToolTip = False
        Me.uxToolStripButtonNuevo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonNuevo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonNuevo.Name = "uxToolStripButtonNuevo"
        Me.uxToolStripButtonNuevo.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonNuevo.Text = "Nuevo16"
        Me.uxToolStripButtonNuevo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonNuevo.ToolTipText = "Nuevo"
        '
        'uxToolStripButtonVer
        '
        Me.uxToolStripButtonVer.AutoSize = False
        Me.uxToolStripButtonVer.AutoToolTip = False
        Me.uxToolStripButtonVer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonVer.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.uxToolStripButtonVer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonVer.Name = "uxToolStripButtonVer"
        Me.uxToolStripButtonVer.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonVer.Text = "Ver16"
        Me.uxToolStripButtonVer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonVer.ToolTipText = "Ver"
        '
        'uxToolStripButtonModificar
        '
        Me.uxToolStripButtonModificar.AutoSize = False
        Me.uxToolStripButtonModificar.AutoToolTip = False
        Me.uxToolStripButtonModificar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonModificar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonModificar.Name = "uxToolStripButtonModificar"
        Me.uxToolStripButtonModificar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonModificar.Text = "Modificar16"
        Me.uxToolStripButtonModificar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonModificar.ToolTipText = "Modificar"
        '
        'uxToolStripButtonEliminar
        '
        Me.uxToolStripButtonEliminar.AutoSize = False
        Me.uxToolStripButtonEliminar.AutoToolTip = False
        Me.uxToolStripButtonEliminar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonEliminar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonEliminar.Name = "uxToolStripButtonEliminar"
        Me.uxToolStripButtonEliminar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonEliminar.Text = "CheckNo16"
        Me.uxToolStripButtonEliminar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonEliminar.ToolTipText = "Eliminar"
        '
        'uxToolStripSeparator
        '
        Me.uxToolStripSeparator.AutoSize = False
        Me.uxToolStripSeparator.Name = "uxToolStripSeparator"
        Me.uxToolStripSeparator.Size = New System.Drawing.Size(6, 24)
        '
        'uxToolStripButtonSalir
        '
        Me.uxToolStripButtonSalir.AutoSize = False
        Me.uxToolStripButtonSalir.AutoToolTip = False
        Me.uxToolStripButtonSalir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonSalir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonSalir.Name = "uxToolStripButtonSalir"
        Me.uxToolStripButtonSalir.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonSalir.Text = "Salir16"
        Me.uxToolStripButtonSalir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonSalir.ToolTipText = "Salir"
        '
        'uxToolStripOtros
        '
        Me.uxToolStripOtros.BackgroundImage = CType(resources.GetObject("uxToolStripOtros.BackgroundImage"), System.Drawing.Image)
        Me.uxToolStripOtros.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripOtros.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripOtros.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripOtros.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonActivarDesactivar, Me.uxToolStripButtonConfigurarSeleccionado, Me.uxToolStripButtonConfigurarGeneral})
        Me.uxToolStripOtros.Location = New System.Drawing.Point(349, 0)
        Me.uxToolStripOtros.Name = "uxToolStripOtros"
        Me.uxToolStripOtros.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripOtros.Size = New System.Drawing.Size(72, 25)
        Me.uxToolStripOtros.TabIndex = 2
        Me.uxToolStripOtros.Text = "Otros"
        '
        'uxToolStripButtonActivarDesactivar
        '
        Me.uxToolStripButtonActivarDesactivar.AutoSize = False
        Me.uxToolStripButtonActivarDesactivar.AutoToolTip = False
        Me.uxToolStripButtonActivarDesactivar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonActivarDesactivar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonActivarDesactivar.Name = "uxToolStripButtonActivarDesactivar"
        Me.uxToolStripButtonActivarDesactivar.Size = New System.Drawing.Size(23, 22)
        Me.uxToolStripButtonActivarDesactivar.Text = "CheckSiRojo16"
        Me.uxToolStripButtonActivarDesactivar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonActivarDesactivar.ToolTipText = "Activar / desactivar"
        '
        'uxToolStripButtonConfigurarSeleccionado
        '
        Me.uxToolStripButtonConfigurarSeleccionado.AutoSize = False
        Me.uxToolStripButtonConfigurarSeleccionado.AutoToolTip = False
        Me.uxToolStripButtonConfigurarSeleccionado.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonConfigurarSeleccionado.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonConfigurarSeleccionado.Name = "uxToolStripButtonConfigurarSeleccionado"
        Me.uxToolStripButtonConfigurarSeleccionado.Size = New System.Drawing.Size(23, 22)
        Me.uxToolStripButtonConfigurarSeleccionado.Text = "Configurar16"
        Me.uxToolStripButtonConfigurarSeleccionado.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonConfigurarSeleccionado.ToolTipText = "Configurar seleccionado"
        '
        'uxToolStripButtonConfigurarGeneral
        '
        Me.uxToolStripButtonConfigurarGeneral.AutoSize = False
        Me.uxToolStripButtonConfigurarGeneral.AutoToolTip = False
        Me.uxToolStripButtonConfigurarGeneral.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonConfigurarGeneral.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonConfigurarGeneral.Name = "uxToolStripButtonConfigurarGeneral"
        Me.uxToolStripButtonConfigurarGeneral.Size = New System.Drawing.Size(23, 22)
        Me.uxToolStripButtonConfigurarGeneral.Text = "Configurar16"
        Me.uxToolStripButtonConfigurarGeneral.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonConfigurarGeneral.ToolTipText = "Configurar general"
        '
        'ProgramacionAvisosForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonBuscar = Me.uxbtnBuscar
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxToolStripContainer)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridPrincipal = Me.uxgrd
        Me.GroupBoxFiltros = Me.uxgbxFiltros
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(480, 320)
        Me.Name = "ProgramacionAvisosForm"
        Me.NombreId = "@idAvisoPorMail"
        Me.NombreIdRegistro = "idAvisoPorMail"
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_fe_AvisosPorMail_Select"
        Me.ProcUpdate = ""
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Correo16"
        Me.Text = "Programación de avisos automáticos"
        Me.ToolStripContainer = Me.uxToolStripContainer
        Me.ToolStripProgressBar = Me.uxToolStripProgressBar
        Me.ToolStripStatusLabelFiltro = Me.uxToolStripStatusLabelFiltro
        Me.ToolStripStatusLabelRegistros = Me.uxToolStripStatusLabelRegistros
        Me.uxToolStripContainer.BottomToolStripPanel.ResumeLayout(False)
        Me.uxToolStripContainer.BottomToolStripPanel.PerformLayout()
        Me.uxToolStripContainer.ContentPanel.ResumeLayout(False)
        Me.uxToolStripContainer.TopToolStripPanel.ResumeLayout(False)
        Me.uxToolStripContainer.TopToolStripPanel.PerformLayout()
        Me.uxToolStripContainer.ResumeLayout(False)
        Me.uxToolStripContainer.PerformLayout()
        Me.uxStatusStrip.ResumeLayout(False)
        Me.uxStatusStrip.PerformLayout()
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbxFiltros.ResumeLayout(False)
        Me.uxToolStripDatos.ResumeLayout(False)
        Me.uxToolStripDatos.PerformLayout()
        Me.uxToolStripGeneral.ResumeLayout(False)
        Me.uxToolStripGeneral.PerformLayout()
        Me.uxToolStripOtros.ResumeLayout(False)
        Me.uxToolStripOtros.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxStatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents uxToolStripStatusLabelFiltro As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents uxToolStripStatusLabelRegistros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents uxToolStripProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents uxToolStripGeneral As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripButtonNuevo As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonModificar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonEliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents uxToolStripButtonSalir As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripDatos As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripButtonFiltrar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonBuscar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonVer As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripContainer As System.Windows.Forms.ToolStripContainer
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxgrd As System.Windows.Forms.DataGridView
    Friend WithEvents uxgbxFiltros As System.Windows.Forms.GroupBox
    Friend WithEvents uxfltSemana As Recursos.FiltroList
    Friend WithEvents uxfltIdTipoAvisoPorMail As Recursos.FiltroCombo
    Friend WithEvents uxfltModoEnvio As Recursos.FiltroCombo
    Friend WithEvents uxfltDescripcionCorta As Recursos.FiltroText
    Friend WithEvents uxfltTextoMail As Recursos.FiltroText
    Friend WithEvents uxfltLista As Recursos.FiltroText
    Friend WithEvents uxfltActivo As Recursos.FiltroCombo
    Friend WithEvents uxfltTipoEjecucion As Recursos.FiltroCombo
    Friend WithEvents uxbtnBuscar As System.Windows.Forms.Button
    Friend WithEvents uxToolStripOtros As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripButtonActivarDesactivar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonConfigurarSeleccionado As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonConfigurarGeneral As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxColumnIdAvisoPorMail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdAvisoPorMailCuenta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDescripcionCorta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCuentaCorreo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnListaDestinatarios As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnLunes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnMartes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnMiercoles As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnJueves As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnViernes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnSabado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDomingo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnActivo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnVisible As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoEjecucion As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
