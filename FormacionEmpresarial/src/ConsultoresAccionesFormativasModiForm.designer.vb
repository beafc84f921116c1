<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConsultoresAccionesFormativasModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ToolTipRow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim ToolTipRow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim ToolTipRow3 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim ToolTipRow4 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Me.uxbtnGuardar = New System.Windows.Forms.Button()
        Me.uxbtnSalir = New System.Windows.Forms.Button()
        Me.uxgbx = New System.Windows.Forms.GroupBox()
        Me.uxbtnEliminar = New System.Windows.Forms.Button()
        Me.uxbtnAñadir = New System.Windows.Forms.Button()
        Me.uxgrd = New System.Windows.Forms.DataGridView()
        Me.uxColumnIdConsultorAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDenominacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnModalidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNivel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnHorasPresenciales = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnHorasDistancia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnHorasTeleformacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnHorasTotales = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEstado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnRazonSocial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdConsultorProvinciaAsignada = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnIdConsultorAsignada = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnIdProvinciaAsignada = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnNombreProvinciaAsignada = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnIdProvinciaDisponible = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnNombreProvinciaDisponible = New System.Windows.Forms.DataGridViewColumn()
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxErrorProviderSugerencias = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.myPictureBoxOpciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbx.SuspendLayout()
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxErrorProviderSugerencias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(885, 676)
        Me.uxbtnGuardar.Name = "uxbtnGuardar"
        Me.uxbtnGuardar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnGuardar.TabIndex = 1
        Me.uxbtnGuardar.Tag = "Guardar"
        Me.uxbtnGuardar.Text = "Guardar"
        Me.uxbtnGuardar.UseVisualStyleBackColor = True
        '
        'uxbtnSalir
        '
        Me.uxbtnSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.uxbtnSalir.Location = New System.Drawing.Point(951, 676)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxgbx
        '
        Me.uxgbx.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbx.Controls.Add(Me.uxbtnEliminar)
        Me.uxgbx.Controls.Add(Me.uxbtnAñadir)
        Me.uxgbx.Controls.Add(Me.uxgrd)
        Me.uxgbx.Location = New System.Drawing.Point(6, 6)
        Me.uxgbx.Name = "uxgbx"
        Me.uxgbx.Size = New System.Drawing.Size(1005, 666)
        Me.uxgbx.TabIndex = 0
        Me.uxgbx.TabStop = False
        Me.uxgbx.Text = "Acciones formativas asignadas"
        '
        'uxbtnEliminar
        '
        Me.uxbtnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnEliminar.Location = New System.Drawing.Point(919, 15)
        Me.uxbtnEliminar.Name = "uxbtnEliminar"
        Me.uxbtnEliminar.Size = New System.Drawing.Size(79, 25)
        Me.uxbtnEliminar.TabIndex = 4
        Me.uxbtnEliminar.Tag = "Eliminar16"
        Me.uxbtnEliminar.Text = "Eliminar"
        Me.uxbtnEliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.uxbtnEliminar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.uxbtnEliminar.UseVisualStyleBackColor = True
        '
        'uxbtnAñadir
        '
        Me.uxbtnAñadir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnAñadir.Location = New System.Drawing.Point(834, 15)
        Me.uxbtnAñadir.Name = "uxbtnAñadir"
        Me.uxbtnAñadir.Size = New System.Drawing.Size(79, 25)
        Me.uxbtnAñadir.TabIndex = 3
        Me.uxbtnAñadir.Tag = "Anadir16"
        Me.uxbtnAñadir.Text = "Añadir"
        Me.uxbtnAñadir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.uxbtnAñadir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.uxbtnAñadir.UseVisualStyleBackColor = True
        '
        'uxgrd
        '
        Me.uxgrd.AllowUserToAddRows = False
        Me.uxgrd.AllowUserToDeleteRows = False
        Me.uxgrd.AllowUserToResizeRows = False
        Me.uxgrd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.uxgrd.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdConsultorAccionFormativa, Me.uxColumnIdAccionFormativa, Me.uxColumnTipoAccionFormativa, Me.uxColumnCodigo, Me.uxColumnDenominacion, Me.uxColumnModalidad, Me.uxColumnNivel, Me.uxColumnHorasPresenciales, Me.uxColumnHorasDistancia, Me.uxColumnHorasTeleformacion, Me.uxColumnHorasTotales, Me.uxColumnEstado, Me.uxColumnRazonSocial})
        Me.uxgrd.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrd.Location = New System.Drawing.Point(6, 46)
        Me.uxgrd.Name = "uxgrd"
        Me.uxgrd.ReadOnly = True
        Me.uxgrd.Size = New System.Drawing.Size(993, 614)
        Me.uxgrd.TabIndex = 2
        '
        'uxColumnIdConsultorAccionFormativa
        '
        Me.uxColumnIdConsultorAccionFormativa.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnIdConsultorAccionFormativa.DataPropertyName = "IdConsultorAccionFormativa"
        Me.uxColumnIdConsultorAccionFormativa.HeaderText = "IdConsultorAccionFormativa"
        Me.uxColumnIdConsultorAccionFormativa.Name = "uxColumnIdConsultorAccionFormativa"
        Me.uxColumnIdConsultorAccionFormativa.ReadOnly = True
        Me.uxColumnIdConsultorAccionFormativa.Visible = False
        '
        'uxColumnIdAccionFormativa
        '
        Me.uxColumnIdAccionFormativa.DataPropertyName = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativa.HeaderText = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativa.Name = "uxColumnIdAccionFormativa"
        Me.uxColumnIdAccionFormativa.ReadOnly = True
        Me.uxColumnIdAccionFormativa.Visible = False
        '
        'uxColumnTipoAccionFormativa
        '
        Me.uxColumnTipoAccionFormativa.DataPropertyName = "TipoAccionFormativa"
        Me.uxColumnTipoAccionFormativa.HeaderText = "Tipo acción formativa"
        Me.uxColumnTipoAccionFormativa.Name = "uxColumnTipoAccionFormativa"
        Me.uxColumnTipoAccionFormativa.ReadOnly = True
        '
        'uxColumnCodigo
        '
        Me.uxColumnCodigo.DataPropertyName = "Codigo"
        Me.uxColumnCodigo.HeaderText = "Cód. acción"
        Me.uxColumnCodigo.Name = "uxColumnCodigo"
        Me.uxColumnCodigo.ReadOnly = True
        '
        'uxColumnDenominacion
        '
        Me.uxColumnDenominacion.DataPropertyName = "Denominacion"
        Me.uxColumnDenominacion.HeaderText = "Denominación"
        Me.uxColumnDenominacion.Name = "uxColumnDenominacion"
        Me.uxColumnDenominacion.ReadOnly = True
        '
        'uxColumnModalidad
        '
        Me.uxColumnModalidad.DataPropertyName = "Modalidad"
        Me.uxColumnModalidad.HeaderText = "Modalidad"
        Me.uxColumnModalidad.Name = "uxColumnModalidad"
        Me.uxColumnModalidad.ReadOnly = True
        '
        'uxColumnNivel
        '
        Me.uxColumnNivel.DataPropertyName = "Nivel"
        Me.uxColumnNivel.HeaderText = "Nivel"
        Me.uxColumnNivel.Name = "uxColumnNivel"
        Me.uxColumnNivel.ReadOnly = True
        '
        'uxColumnHorasPresenciales
        '
        Me.uxColumnHorasPresenciales.DataPropertyName = "HorasPresenciales"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.uxColumnHorasPresenciales.DefaultCellStyle = DataGridViewCellStyle1
        Me.uxColumnHorasPresenciales.HeaderText = "Horas pres."
        Me.uxColumnHorasPresenciales.Name = "uxColumnHorasPresenciales"
        Me.uxColumnHorasPresenciales.ReadOnly = True
        '
        'uxColumnHorasDistancia
        '
        Me.uxColumnHorasDistancia.DataPropertyName = "HorasDistancia"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.uxColumnHorasDistancia.DefaultCellStyle = DataGridViewCellStyle2
        Me.uxColumnHorasDistancia.HeaderText = "Horas dist."
        Me.uxColumnHorasDistancia.Name = "uxColumnHorasDistancia"
        Me.uxColumnHorasDistancia.ReadOnly = True
        '
        'uxColumnHorasTeleformacion
        '
        Me.uxColumnHorasTeleformacion.DataPropertyName = "HorasTeleformacion"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.uxColumnHorasTeleformacion.DefaultCellStyle = DataGridViewCellStyle3
        Me.uxColumnHorasTeleformacion.HeaderText = "Horas tel."
        Me.uxColumnHorasTeleformacion.Name = "uxColumnHorasTeleformacion"
        Me.uxColumnHorasTeleformacion.ReadOnly = True
        '
        'uxColumnHorasTotales
        '
        Me.uxColumnHorasTotales.DataPropertyName = "HorasTotales"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.uxColumnHorasTotales.DefaultCellStyle = DataGridViewCellStyle4
        Me.uxColumnHorasTotales.HeaderText = "Horas totales"
        Me.uxColumnHorasTotales.Name = "uxColumnHorasTotales"
        Me.uxColumnHorasTotales.ReadOnly = True
        '
        'uxColumnEstado
        '
        Me.uxColumnEstado.DataPropertyName = "Estado"
        Me.uxColumnEstado.HeaderText = "Estado"
        Me.uxColumnEstado.Name = "uxColumnEstado"
        Me.uxColumnEstado.ReadOnly = True
        '
        'uxColumnRazonSocial
        '
        Me.uxColumnRazonSocial.DataPropertyName = "RazonSocial"
        Me.uxColumnRazonSocial.HeaderText = "Entidad impartidora"
        Me.uxColumnRazonSocial.Name = "uxColumnRazonSocial"
        Me.uxColumnRazonSocial.ReadOnly = True
        Me.uxColumnRazonSocial.Visible = False
        '
        'uxColumnIdConsultorProvinciaAsignada
        '
        Me.uxColumnIdConsultorProvinciaAsignada.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnIdConsultorProvinciaAsignada.DataPropertyName = "IdConsultorProvincia"
        Me.uxColumnIdConsultorProvinciaAsignada.HeaderText = "IdConsultorProvincia"
        Me.uxColumnIdConsultorProvinciaAsignada.Name = "uxColumnIdConsultorProvinciaAsignada"
        Me.uxColumnIdConsultorProvinciaAsignada.Visible = False
        '
        'uxColumnIdConsultorAsignada
        '
        Me.uxColumnIdConsultorAsignada.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnIdConsultorAsignada.DataPropertyName = "IdConsultor"
        Me.uxColumnIdConsultorAsignada.HeaderText = "IdConsultor"
        Me.uxColumnIdConsultorAsignada.Name = "uxColumnIdConsultorAsignada"
        Me.uxColumnIdConsultorAsignada.Visible = False
        '
        'uxColumnIdProvinciaAsignada
        '
        Me.uxColumnIdProvinciaAsignada.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnIdProvinciaAsignada.DataPropertyName = "IdProvincia"
        Me.uxColumnIdProvinciaAsignada.HeaderText = "IdProvincia"
        Me.uxColumnIdProvinciaAsignada.Name = "uxColumnIdProvinciaAsignada"
        Me.uxColumnIdProvinciaAsignada.Visible = False
        '
        'uxColumnNombreProvinciaAsignada
        '
        Me.uxColumnNombreProvinciaAsignada.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.uxColumnNombreProvinciaAsignada.DataPropertyName = "NombreProvincia"
        Me.uxColumnNombreProvinciaAsignada.HeaderText = "NombreProvincia"
        Me.uxColumnNombreProvinciaAsignada.Name = "uxColumnNombreProvinciaAsignada"
        '
        'uxColumnIdProvinciaDisponible
        '
        Me.uxColumnIdProvinciaDisponible.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnIdProvinciaDisponible.DataPropertyName = "IdProvincia"
        Me.uxColumnIdProvinciaDisponible.HeaderText = "IdProvincia"
        Me.uxColumnIdProvinciaDisponible.Name = "uxColumnIdProvinciaDisponible"
        Me.uxColumnIdProvinciaDisponible.Visible = False
        '
        'uxColumnNombreProvinciaDisponible
        '
        Me.uxColumnNombreProvinciaDisponible.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.uxColumnNombreProvinciaDisponible.DataPropertyName = "NombreProvincia"
        Me.uxColumnNombreProvinciaDisponible.HeaderText = "NombreProvincia"
        Me.uxColumnNombreProvinciaDisponible.Name = "uxColumnNombreProvinciaDisponible"
        '
        'uxErrorProvider
        '
        Me.uxErrorProvider.BlinkRate = 200
        Me.uxErrorProvider.ContainerControl = Me
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.Grid = Nothing
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(199, 308)
        '
        'uxErrorProviderSugerencias
        '
        Me.uxErrorProviderSugerencias.BlinkRate = 200
        Me.uxErrorProviderSugerencias.ContainerControl = Me
        '
        'ConsultoresAccionesFormativasModiForm
        '
        Me.AutoCubrir = False
        Me.AutoGuardar = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonGuardar = Me.uxbtnGuardar
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxgbx)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "ConsultoresAccionesFormativasModiForm"
        Me.NombreId = "@IdConsultor"
        Me.NombreIdRegistro = "IdConsultor"
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = ""
        Me.ProcUpdate = ""
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Proyecto16"
        Me.Text = "Catálogo propio del consultor "
        Me.TipoAccesoDatos = Recursos.Comun.ControlUX.TipoAccesoDatosFormulario.SELECT_UPDATE
        ToolTipRow1.Control = Me.uxbtnGuardar
        ToolTipRow1.Texto = "Guarda los cambios realizados."
        ToolTipRow2.Control = Me.uxbtnSalir
        ToolTipRow2.Texto = "Cierra el formulario actual."
        ToolTipRow3.Control = Nothing
        ToolTipRow3.Texto = "Indica si el consultor ve el catálogo general de la red de agencias aparte del propio " & _
            "(en caso de que tenga uno)."
        ToolTipRow4.Control = Nothing
        ToolTipRow4.Texto = "Indica si el consultor ve los archivos generales de la red de agencias aparte de los p" & _
            "ropios (en caso de tenerlos)."
        Me.ToolTipColeccion.Add(ToolTipRow1)
        Me.ToolTipColeccion.Add(ToolTipRow2)
        Me.ToolTipColeccion.Add(ToolTipRow3)
        Me.ToolTipColeccion.Add(ToolTipRow4)
        CType(Me.myPictureBoxOpciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbx.ResumeLayout(False)
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxErrorProviderSugerencias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxgbx As System.Windows.Forms.GroupBox
    Friend WithEvents uxErrorProviderSugerencias As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxColumnIdConsultorProvinciaAsignada As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdConsultorAsignada As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdProvinciaAsignada As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnNombreProvinciaAsignada As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdProvinciaDisponible As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnNombreProvinciaDisponible As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxgrd As System.Windows.Forms.DataGridView
    Friend WithEvents uxbtnAñadir As System.Windows.Forms.Button
    Friend WithEvents uxbtnEliminar As System.Windows.Forms.Button
    Friend WithEvents uxColumnIdConsultorAccionFormativa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdAccionFormativa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoAccionFormativa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDenominacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnModalidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNivel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnHorasPresenciales As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnHorasDistancia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnHorasTeleformacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnHorasTotales As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEstado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnRazonSocial As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
