<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SolicitudesConsultaCreditoModiForm
    Inherits Recursos.Comun.ControlUX.IntecoFormModi20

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
        Me.components = New System.ComponentModel.Container
        Dim Tooltiprow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim Tooltiprow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxgbx = New System.Windows.Forms.GroupBox
        Me.uxcmbAutor = New Recursos.LabelCombo
        Me.uxpckFecha = New Recursos.LabelDate
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxfndCliente = New Recursos.LabelBuscar
        Me.uxbtnExaminar = New System.Windows.Forms.Button
        Me.uxtxtArchivo = New Recursos.LabelText
        Me.uxpckFechaEnvioConsulta = New Recursos.LabelDate
        Me.uxcmbTipoArchivo = New Recursos.LabelCombo
        Me.uxOpenFileDialog = New System.Windows.Forms.OpenFileDialog
        CType(Me.myPictureBoxOpciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbx.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(461, 283)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(527, 283)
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
        Me.uxgbx.Controls.Add(Me.uxcmbTipoArchivo)
        Me.uxgbx.Controls.Add(Me.uxpckFechaEnvioConsulta)
        Me.uxgbx.Controls.Add(Me.uxbtnExaminar)
        Me.uxgbx.Controls.Add(Me.uxtxtArchivo)
        Me.uxgbx.Controls.Add(Me.uxfndCliente)
        Me.uxgbx.Controls.Add(Me.uxcmbAutor)
        Me.uxgbx.Controls.Add(Me.uxpckFecha)
        Me.uxgbx.Location = New System.Drawing.Point(6, 9)
        Me.uxgbx.Name = "uxgbx"
        Me.uxgbx.Size = New System.Drawing.Size(581, 255)
        Me.uxgbx.TabIndex = 0
        Me.uxgbx.TabStop = False
        Me.uxgbx.Text = "Datos de la solicitud"
        '
        'uxcmbAutor
        '
        Me.uxcmbAutor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbAutor.AutoCargarDatos = True
        Me.uxcmbAutor.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbAutor.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbAutor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbAutor.Enabled = False
        Me.uxcmbAutor.Estilo = Recursos.LabelBase.EstiloControl.FormularioMaestroDetalle
        Me.uxcmbAutor.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.None
        Me.uxcmbAutor.Label.AutoSize = True
        Me.uxcmbAutor.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbAutor.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbAutor.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbAutor.Label.Name = "uxlblEtiqueta"
        Me.uxcmbAutor.Label.Size = New System.Drawing.Size(51, 13)
        Me.uxcmbAutor.Label.TabIndex = 0
        Me.uxcmbAutor.Label.Text = "Consultor"
        Me.uxcmbAutor.Location = New System.Drawing.Point(13, 61)
        Me.uxcmbAutor.MargenPanelControles = -20
        Me.uxcmbAutor.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbAutor.MiembroMostrar = "Nombre"
        Me.uxcmbAutor.MiembroValor = "IdConsultor"
        Me.uxcmbAutor.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbAutor.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.IdNegativoPorDefecto
        Me.uxcmbAutor.Name = "uxcmbAutor"
        Me.uxcmbAutor.NombreCampo = "IdConsultor"
        Me.uxcmbAutor.NombreParametro = "@IdConsultor"
        Me.uxcmbAutor.ProcSelect = "up_fe_Consultores_Select"
        Me.uxcmbAutor.Size = New System.Drawing.Size(548, 24)
        Me.uxcmbAutor.TabIndex = 2
        '
        'uxpckFecha
        '
        Me.uxpckFecha.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpckFecha.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFecha.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckFecha.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Ninguno
        Me.uxpckFecha.Enabled = False
        Me.uxpckFecha.Estilo = Recursos.LabelBase.EstiloControl.FormularioMaestroDetalle
        Me.uxpckFecha.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.None
        Me.uxpckFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFecha.Label.AutoSize = True
        Me.uxpckFecha.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFecha.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxpckFecha.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckFecha.Label.Name = "uxlblEtiqueta"
        Me.uxpckFecha.Label.Size = New System.Drawing.Size(57, 13)
        Me.uxpckFecha.Label.TabIndex = 0
        Me.uxpckFecha.Label.Text = "F. solicitud"
        Me.uxpckFecha.Location = New System.Drawing.Point(13, 98)
        Me.uxpckFecha.MargenPanelControles = -20
        Me.uxpckFecha.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckFecha.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxpckFecha.Name = "uxpckFecha"
        Me.uxpckFecha.NombreCampo = "FechaSolicitud"
        Me.uxpckFecha.NombreParametro = "@FechaSolicitud"
        Me.uxpckFecha.ShowCheckBox = False
        Me.uxpckFecha.Size = New System.Drawing.Size(175, 24)
        Me.uxpckFecha.TabIndex = 1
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
        Me.uxMenuGrid.Size = New System.Drawing.Size(199, 286)
        '
        'uxfndCliente
        '
        Me.uxfndCliente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndCliente.AutoCargarDatos = True
        Me.uxfndCliente.BackColor = System.Drawing.Color.Transparent
        Me.uxfndCliente.Buscador = True
        Me.uxfndCliente.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.SinCargarDatos
        Me.uxfndCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndCliente.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndCliente.ControlEnlazado = Nothing
        Me.uxfndCliente.DataTable = Nothing
        Me.uxfndCliente.Enabled = False
        Me.uxfndCliente.Estilo = Recursos.LabelBase.EstiloControl.FormularioMaestroDetalle
        Me.uxfndCliente.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.None
        Me.uxfndCliente.Label.AutoSize = True
        Me.uxfndCliente.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndCliente.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxfndCliente.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndCliente.Label.Name = "uxlblFiltro"
        Me.uxfndCliente.Label.Size = New System.Drawing.Size(39, 13)
        Me.uxfndCliente.Label.TabIndex = 0
        Me.uxfndCliente.Label.Text = "Cliente"
        Me.uxfndCliente.Location = New System.Drawing.Point(13, 24)
        Me.uxfndCliente.MargenPanelControles = -20
        Me.uxfndCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndCliente.MiembroMostrar = "NombreComercial"
        Me.uxfndCliente.MiembroValor = "IdCliente"
        Me.uxfndCliente.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndCliente.Name = "uxfndCliente"
        Me.uxfndCliente.NombreCampo = "IdCliente"
        Me.uxfndCliente.NombreCampoMostrar = "RazonSocialCliente"
        Me.uxfndCliente.NombreParametro = "@IdCliente"
        Me.uxfndCliente.NombreParametroFiltrado = "@NombreComercial"
        Me.uxfndCliente.ProcSelect = "up_fe_Clientes_Select"
        Me.uxfndCliente.Size = New System.Drawing.Size(548, 24)
        Me.uxfndCliente.TabIndex = 3
        Me.uxfndCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndCliente.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxbtnExaminar
        '
        Me.uxbtnExaminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnExaminar.Location = New System.Drawing.Point(536, 209)
        Me.uxbtnExaminar.Name = "uxbtnExaminar"
        Me.uxbtnExaminar.Size = New System.Drawing.Size(25, 22)
        Me.uxbtnExaminar.TabIndex = 13
        Me.uxbtnExaminar.Tag = "CarpetaAmarillaVarios16"
        Me.uxbtnExaminar.UseVisualStyleBackColor = True
        '
        'uxtxtArchivo
        '
        Me.uxtxtArchivo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtArchivo.AutoCubrir = False
        Me.uxtxtArchivo.AutoGuardar = False
        Me.uxtxtArchivo.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtArchivo.Bloqueado = True
        Me.uxtxtArchivo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtArchivo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtArchivo.Estilo = Recursos.LabelBase.EstiloControl.FormularioMaestroDetalle
        Me.uxtxtArchivo.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.None
        Me.uxtxtArchivo.Formato = Nothing
        Me.uxtxtArchivo.Label.AutoSize = True
        Me.uxtxtArchivo.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtArchivo.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtArchivo.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtArchivo.Label.Name = "uxlblEtiqueta"
        Me.uxtxtArchivo.Label.Size = New System.Drawing.Size(43, 13)
        Me.uxtxtArchivo.Label.TabIndex = 0
        Me.uxtxtArchivo.Label.Text = "Archivo"
        Me.uxtxtArchivo.Location = New System.Drawing.Point(13, 209)
        Me.uxtxtArchivo.MargenPanelControles = -20
        Me.uxtxtArchivo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtArchivo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtArchivo.Name = "uxtxtArchivo"
        Me.uxtxtArchivo.NombreCampo = "Documento"
        Me.uxtxtArchivo.NombreParametro = ""
        Me.uxtxtArchivo.Size = New System.Drawing.Size(522, 24)
        Me.uxtxtArchivo.TabIndex = 12
        Me.uxtxtArchivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtArchivo.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxpckFechaEnvioConsulta
        '
        Me.uxpckFechaEnvioConsulta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpckFechaEnvioConsulta.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaEnvioConsulta.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckFechaEnvioConsulta.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Ninguno
        Me.uxpckFechaEnvioConsulta.Estilo = Recursos.LabelBase.EstiloControl.FormularioMaestroDetalle
        Me.uxpckFechaEnvioConsulta.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.None
        Me.uxpckFechaEnvioConsulta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaEnvioConsulta.Label.AutoSize = True
        Me.uxpckFechaEnvioConsulta.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaEnvioConsulta.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxpckFechaEnvioConsulta.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckFechaEnvioConsulta.Label.Name = "uxlblEtiqueta"
        Me.uxpckFechaEnvioConsulta.Label.Size = New System.Drawing.Size(90, 13)
        Me.uxpckFechaEnvioConsulta.Label.TabIndex = 0
        Me.uxpckFechaEnvioConsulta.Label.Text = "F. envío consulta"
        Me.uxpckFechaEnvioConsulta.Location = New System.Drawing.Point(13, 135)
        Me.uxpckFechaEnvioConsulta.MargenPanelControles = -20
        Me.uxpckFechaEnvioConsulta.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckFechaEnvioConsulta.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxpckFechaEnvioConsulta.Name = "uxpckFechaEnvioConsulta"
        Me.uxpckFechaEnvioConsulta.NombreCampo = "FechaEnvioConsulta"
        Me.uxpckFechaEnvioConsulta.NombreParametro = "@FechaEnvioConsulta"
        Me.uxpckFechaEnvioConsulta.ShowCheckBox = False
        Me.uxpckFechaEnvioConsulta.Size = New System.Drawing.Size(175, 24)
        Me.uxpckFechaEnvioConsulta.TabIndex = 14
        '
        'uxcmbTipoArchivo
        '
        Me.uxcmbTipoArchivo.AnadirElementoSinAsignar = True
        Me.uxcmbTipoArchivo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbTipoArchivo.AutoCubrir = False
        Me.uxcmbTipoArchivo.AutoGuardar = False
        Me.uxcmbTipoArchivo.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipoArchivo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbTipoArchivo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbTipoArchivo.Estilo = Recursos.LabelBase.EstiloControl.FormularioMaestroDetalle
        Me.uxcmbTipoArchivo.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.None
        Me.uxcmbTipoArchivo.Label.AutoSize = True
        Me.uxcmbTipoArchivo.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipoArchivo.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbTipoArchivo.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbTipoArchivo.Label.Name = "uxlblEtiqueta"
        Me.uxcmbTipoArchivo.Label.Size = New System.Drawing.Size(81, 13)
        Me.uxcmbTipoArchivo.Label.TabIndex = 0
        Me.uxcmbTipoArchivo.Label.Text = "Tipo de archivo"
        Me.uxcmbTipoArchivo.Location = New System.Drawing.Point(13, 172)
        Me.uxcmbTipoArchivo.MargenPanelControles = -20
        Me.uxcmbTipoArchivo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbTipoArchivo.MiembroMostrar = "Nombre"
        Me.uxcmbTipoArchivo.MiembroValor = "IdArchivoTipo"
        Me.uxcmbTipoArchivo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbTipoArchivo.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.IdNegativoPorDefecto
        Me.uxcmbTipoArchivo.Name = "uxcmbTipoArchivo"
        Me.uxcmbTipoArchivo.NombreCampo = "IdArchivoTipo"
        Me.uxcmbTipoArchivo.NombreParametro = "@IdArchivoTipo"
        Me.uxcmbTipoArchivo.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdIdentidadConAcceso", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "0"))
        Me.uxcmbTipoArchivo.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoPropietario", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "0"))
        Me.uxcmbTipoArchivo.ProcSelect = "up_ArchivosTipos_Select"
        Me.uxcmbTipoArchivo.Size = New System.Drawing.Size(548, 24)
        Me.uxcmbTipoArchivo.TabIndex = 15
        '
        'SolicitudesConsultaCreditoModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonGuardar = Me.uxbtnGuardar
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(592, 341)
        Me.Controls.Add(Me.uxgbx)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "SolicitudesConsultaCreditoModiForm"
        Me.NombreId = "@IdSolicitudConsultaCredito"
        Me.NombreIdRegistro = "IdSolicitudConsultaCredito"
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_fe_SolicitudesConsultaCredito_Select"
        Me.ProcUpdate = "up_fe_SolicitudesConsultaCredito_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "MonedasPequeñas16"
        Me.Text = "Añadir / modificar solicitud de consulta de crédito"
        Tooltiprow1.Control = Me.uxbtnGuardar
        Tooltiprow1.Texto = "Guarda los cambios realizados."
        Tooltiprow2.Control = Me.uxbtnSalir
        Tooltiprow2.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(Tooltiprow1)
        Me.ToolTipColeccion.Add(Tooltiprow2)
        CType(Me.myPictureBoxOpciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbx.ResumeLayout(False)
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxgbx As System.Windows.Forms.GroupBox
    Friend WithEvents uxcmbAutor As Recursos.LabelCombo
    Friend WithEvents uxpckFecha As Recursos.LabelDate
    Friend WithEvents uxfndCliente As Recursos.LabelBuscar
    Friend WithEvents uxpckFechaEnvioConsulta As Recursos.LabelDate
    Friend WithEvents uxbtnExaminar As System.Windows.Forms.Button
    Friend WithEvents uxtxtArchivo As Recursos.LabelText
    Friend WithEvents uxcmbTipoArchivo As Recursos.LabelCombo
    Friend WithEvents uxOpenFileDialog As System.Windows.Forms.OpenFileDialog

End Class
