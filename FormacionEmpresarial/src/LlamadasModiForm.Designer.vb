<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LlamadasModiForm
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
        Me.components = New System.ComponentModel.Container
        Dim uxbtnGuardarTooltip As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim uxbtnSalirTooltip As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxgbx = New System.Windows.Forms.GroupBox
        Me.uxfndAlumno = New Recursos.LabelBuscar
        Me.uxtxtObservaciones = New Recursos.LabelText
        Me.uxcmbEstadoLlamada = New Recursos.LabelCombo
        Me.uxcmbTipoLlamada = New Recursos.LabelCombo
        Me.uxpckFechaRellamada = New Recursos.LabelDate
        Me.uxpckHora = New Recursos.LabelDate
        Me.uxpckFecha = New Recursos.LabelDate
        Me.uxtxtNumero = New Recursos.LabelText
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        CType(Me.myPictureBoxOpciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbx.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(582, 489)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(648, 489)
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
        Me.uxgbx.Controls.Add(Me.uxfndAlumno)
        Me.uxgbx.Controls.Add(Me.uxtxtObservaciones)
        Me.uxgbx.Controls.Add(Me.uxcmbEstadoLlamada)
        Me.uxgbx.Controls.Add(Me.uxcmbTipoLlamada)
        Me.uxgbx.Controls.Add(Me.uxpckFechaRellamada)
        Me.uxgbx.Controls.Add(Me.uxpckHora)
        Me.uxgbx.Controls.Add(Me.uxpckFecha)
        Me.uxgbx.Controls.Add(Me.uxtxtNumero)
        Me.uxgbx.Location = New System.Drawing.Point(6, 6)
        Me.uxgbx.Name = "uxgbx"
        Me.uxgbx.Size = New System.Drawing.Size(702, 479)
        Me.uxgbx.TabIndex = 0
        Me.uxgbx.TabStop = False
        Me.uxgbx.Text = "Datos de la llamada"
        '
        'uxfndAlumno
        '
        Me.uxfndAlumno.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndAlumno.AutoCargarDatos = True
        Me.uxfndAlumno.BackColor = System.Drawing.Color.Transparent
        Me.uxfndAlumno.Buscador = True
        Me.uxfndAlumno.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.Automatico
        Me.uxfndAlumno.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndAlumno.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndAlumno.ControlEnlazado = Nothing
        Me.uxfndAlumno.DataTable = Nothing
        Me.uxfndAlumno.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxfndAlumno.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxfndAlumno.Label.AutoSize = True
        Me.uxfndAlumno.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndAlumno.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxfndAlumno.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndAlumno.Label.Name = "uxlblEtiqueta"
        Me.uxfndAlumno.Label.Size = New System.Drawing.Size(42, 13)
        Me.uxfndAlumno.Label.TabIndex = 0
        Me.uxfndAlumno.Label.Text = "Alumno"
        Me.uxfndAlumno.Location = New System.Drawing.Point(17, 35)
        Me.uxfndAlumno.MargenPanelControles = -20
        Me.uxfndAlumno.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndAlumno.MiembroMostrar = "CodigoAlumno"
        Me.uxfndAlumno.MiembroValor = "IdCursoAlumno"
        Me.uxfndAlumno.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndAlumno.Name = "uxfndAlumno"
        Me.uxfndAlumno.NombreCampo = "IdCursoAlumno"
        Me.uxfndAlumno.NombreCampoMostrar = "CodigoAlumno"
        Me.uxfndAlumno.NombreParametro = "@IdCursoAlumno"
        Me.uxfndAlumno.NombreParametroFiltrado = "CodigoAlumno"
        Me.uxfndAlumno.ProcSelect = "up_fe_CursosAlumnos_Select"
        Me.uxfndAlumno.Size = New System.Drawing.Size(654, 24)
        Me.uxfndAlumno.TabIndex = 0
        Me.uxfndAlumno.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndAlumno.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Normal
        '
        'uxtxtObservaciones
        '
        Me.uxtxtObservaciones.AcceptsReturn = True
        Me.uxtxtObservaciones.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtObservaciones.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservaciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtObservaciones.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtObservaciones.Estilo = Recursos.LabelBase.EstiloControl.Alto
        Me.uxtxtObservaciones.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtObservaciones.Formato = Nothing
        Me.uxtxtObservaciones.Label.AutoSize = True
        Me.uxtxtObservaciones.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservaciones.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtObservaciones.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtObservaciones.Label.Name = "uxlblEtiqueta"
        Me.uxtxtObservaciones.Label.Size = New System.Drawing.Size(78, 13)
        Me.uxtxtObservaciones.Label.TabIndex = 0
        Me.uxtxtObservaciones.Label.Text = "Observaciones"
        Me.uxtxtObservaciones.Location = New System.Drawing.Point(17, 179)
        Me.uxtxtObservaciones.MargenPanelControles = 0
        Me.uxtxtObservaciones.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtObservaciones.MaxLength = 500
        Me.uxtxtObservaciones.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtObservaciones.Multiline = True
        Me.uxtxtObservaciones.Name = "uxtxtObservaciones"
        Me.uxtxtObservaciones.NombreCampo = "Observaciones"
        Me.uxtxtObservaciones.NombreParametro = "@Observaciones"
        Me.uxtxtObservaciones.Size = New System.Drawing.Size(654, 284)
        Me.uxtxtObservaciones.TabIndex = 7
        Me.uxtxtObservaciones.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtObservaciones.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Normal
        '
        'uxcmbEstadoLlamada
        '
        Me.uxcmbEstadoLlamada.AutoCargarDatos = True
        Me.uxcmbEstadoLlamada.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbEstadoLlamada.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbEstadoLlamada.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbEstadoLlamada.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxcmbEstadoLlamada.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxcmbEstadoLlamada.Label.AutoSize = True
        Me.uxcmbEstadoLlamada.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbEstadoLlamada.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbEstadoLlamada.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbEstadoLlamada.Label.Name = "uxlblEtiqueta"
        Me.uxcmbEstadoLlamada.Label.Size = New System.Drawing.Size(79, 13)
        Me.uxcmbEstadoLlamada.Label.TabIndex = 0
        Me.uxcmbEstadoLlamada.Label.Text = "Estado llamada"
        Me.uxcmbEstadoLlamada.Location = New System.Drawing.Point(17, 155)
        Me.uxcmbEstadoLlamada.MargenPanelControles = -20
        Me.uxcmbEstadoLlamada.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbEstadoLlamada.MiembroMostrar = "Nombre"
        Me.uxcmbEstadoLlamada.MiembroValor = "IdTipo"
        Me.uxcmbEstadoLlamada.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbEstadoLlamada.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Indice
        Me.uxcmbEstadoLlamada.Name = "uxcmbEstadoLlamada"
        Me.uxcmbEstadoLlamada.NombreCampo = "IdEstadoLlamada"
        Me.uxcmbEstadoLlamada.NombreParametro = "@IdEstadoLlamada"
        Me.uxcmbEstadoLlamada.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdTipoDefinicion", System.Data.DataRowVersion.Current, "56"))
        Me.uxcmbEstadoLlamada.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbEstadoLlamada.SeleccionarSiempre = True
        Me.uxcmbEstadoLlamada.Size = New System.Drawing.Size(359, 24)
        Me.uxcmbEstadoLlamada.TabIndex = 6
        Me.uxcmbEstadoLlamada.UsarComboEscribe = True
        '
        'uxcmbTipoLlamada
        '
        Me.uxcmbTipoLlamada.AutoCargarDatos = True
        Me.uxcmbTipoLlamada.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipoLlamada.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbTipoLlamada.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbTipoLlamada.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxcmbTipoLlamada.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxcmbTipoLlamada.Label.AutoSize = True
        Me.uxcmbTipoLlamada.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipoLlamada.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbTipoLlamada.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbTipoLlamada.Label.Name = "uxlblEtiqueta"
        Me.uxcmbTipoLlamada.Label.Size = New System.Drawing.Size(67, 13)
        Me.uxcmbTipoLlamada.Label.TabIndex = 0
        Me.uxcmbTipoLlamada.Label.Text = "Tipo llamada"
        Me.uxcmbTipoLlamada.Location = New System.Drawing.Point(17, 131)
        Me.uxcmbTipoLlamada.MargenPanelControles = -20
        Me.uxcmbTipoLlamada.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbTipoLlamada.MiembroMostrar = "Nombre"
        Me.uxcmbTipoLlamada.MiembroValor = "IdTipo"
        Me.uxcmbTipoLlamada.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbTipoLlamada.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Indice
        Me.uxcmbTipoLlamada.Name = "uxcmbTipoLlamada"
        Me.uxcmbTipoLlamada.NombreCampo = "IdTipoLlamada"
        Me.uxcmbTipoLlamada.NombreParametro = "@IdTipoLlamada"
        Me.uxcmbTipoLlamada.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdTipoDefinicion", System.Data.DataRowVersion.Current, "57"))
        Me.uxcmbTipoLlamada.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbTipoLlamada.SeleccionarSiempre = True
        Me.uxcmbTipoLlamada.Size = New System.Drawing.Size(359, 24)
        Me.uxcmbTipoLlamada.TabIndex = 5
        Me.uxcmbTipoLlamada.UsarComboEscribe = True
        '
        'uxpckFechaRellamada
        '
        Me.uxpckFechaRellamada.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaRellamada.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckFechaRellamada.DateChecked = False
        Me.uxpckFechaRellamada.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Actual
        Me.uxpckFechaRellamada.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxpckFechaRellamada.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxpckFechaRellamada.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaRellamada.Label.AutoSize = True
        Me.uxpckFechaRellamada.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaRellamada.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxpckFechaRellamada.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckFechaRellamada.Label.Name = "uxlblEtiqueta"
        Me.uxpckFechaRellamada.Label.Size = New System.Drawing.Size(85, 13)
        Me.uxpckFechaRellamada.Label.TabIndex = 0
        Me.uxpckFechaRellamada.Label.Text = "Fecha rellamada"
        Me.uxpckFechaRellamada.Location = New System.Drawing.Point(17, 107)
        Me.uxpckFechaRellamada.MargenPanelControles = -20
        Me.uxpckFechaRellamada.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckFechaRellamada.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxpckFechaRellamada.Name = "uxpckFechaRellamada"
        Me.uxpckFechaRellamada.NombreCampo = "FechaRellamada"
        Me.uxpckFechaRellamada.NombreParametro = "@FechaRellamada"
        Me.uxpckFechaRellamada.Size = New System.Drawing.Size(189, 24)
        Me.uxpckFechaRellamada.TabIndex = 4
        '
        'uxpckHora
        '
        Me.uxpckHora.BackColor = System.Drawing.Color.Transparent
        Me.uxpckHora.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckHora.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Actual
        Me.uxpckHora.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxpckHora.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxpckHora.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.uxpckHora.Label.AutoSize = True
        Me.uxpckHora.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckHora.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxpckHora.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckHora.Label.Name = "uxlblEtiqueta"
        Me.uxpckHora.Label.Size = New System.Drawing.Size(30, 13)
        Me.uxpckHora.Label.TabIndex = 0
        Me.uxpckHora.Label.Text = "Hora"
        Me.uxpckHora.Location = New System.Drawing.Point(244, 83)
        Me.uxpckHora.MargenPanelControles = -80
        Me.uxpckHora.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckHora.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxpckHora.Name = "uxpckHora"
        Me.uxpckHora.NombreCampo = "Hora"
        Me.uxpckHora.NombreParametro = "@Hora"
        Me.uxpckHora.Size = New System.Drawing.Size(114, 24)
        Me.uxpckHora.TabIndex = 3
        '
        'uxpckFecha
        '
        Me.uxpckFecha.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFecha.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckFecha.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Actual
        Me.uxpckFecha.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxpckFecha.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxpckFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFecha.Label.AutoSize = True
        Me.uxpckFecha.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFecha.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxpckFecha.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckFecha.Label.Name = "uxlblEtiqueta"
        Me.uxpckFecha.Label.Size = New System.Drawing.Size(37, 13)
        Me.uxpckFecha.Label.TabIndex = 0
        Me.uxpckFecha.Label.Text = "Fecha"
        Me.uxpckFecha.Location = New System.Drawing.Point(17, 83)
        Me.uxpckFecha.MargenPanelControles = -20
        Me.uxpckFecha.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckFecha.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxpckFecha.Name = "uxpckFecha"
        Me.uxpckFecha.NombreCampo = "Fecha"
        Me.uxpckFecha.NombreParametro = "@Fecha"
        Me.uxpckFecha.Size = New System.Drawing.Size(189, 24)
        Me.uxpckFecha.TabIndex = 2
        '
        'uxtxtNumero
        '
        Me.uxtxtNumero.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNumero.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtNumero.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtNumero.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtNumero.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtNumero.Formato = Nothing
        Me.uxtxtNumero.Label.AutoSize = True
        Me.uxtxtNumero.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNumero.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtNumero.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtNumero.Label.Name = "uxlblEtiqueta"
        Me.uxtxtNumero.Label.Size = New System.Drawing.Size(44, 13)
        Me.uxtxtNumero.Label.TabIndex = 0
        Me.uxtxtNumero.Label.Text = "Número"
        Me.uxtxtNumero.Location = New System.Drawing.Point(17, 59)
        Me.uxtxtNumero.MargenPanelControles = -20
        Me.uxtxtNumero.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtNumero.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtNumero.Name = "uxtxtNumero"
        Me.uxtxtNumero.NombreCampo = "Numero"
        Me.uxtxtNumero.NombreParametro = "@Numero"
        Me.uxtxtNumero.Size = New System.Drawing.Size(189, 24)
        Me.uxtxtNumero.TabIndex = 1
        Me.uxtxtNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtNumero.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Normal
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
        Me.uxMenuGrid.Size = New System.Drawing.Size(61, 4)
        '
        'LlamadasModiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonGuardar = Me.uxbtnGuardar
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(713, 547)
        Me.Controls.Add(Me.uxgbx)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "LlamadasModiForm"
        Me.NombreId = "@IdLlamada"
        Me.NombreIdRegistro = "IdLlamada"
        Me.ProcDelete = "up_fe_Llamadas_Delete"
        Me.ProcInsert = "up_fe_Llamadas_Insert"
        Me.ProcSelect = "up_fe_Llamadas_Select"
        Me.ProcUpdate = "up_fe_Llamadas_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Llamada16"
        Me.Text = "Añadir / modificar llamada"
        uxbtnGuardarTooltip.Control = Me.uxbtnGuardar
        uxbtnGuardarTooltip.Texto = "Guarda los cambios realizados."
        uxbtnSalirTooltip.Control = Me.uxbtnSalir
        uxbtnSalirTooltip.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(uxbtnGuardarTooltip)
        Me.ToolTipColeccion.Add(uxbtnSalirTooltip)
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
    Friend WithEvents uxtxtObservaciones As Recursos.LabelText
    Friend WithEvents uxcmbEstadoLlamada As Recursos.LabelCombo
    Friend WithEvents uxcmbTipoLlamada As Recursos.LabelCombo
    Friend WithEvents uxpckFechaRellamada As Recursos.LabelDate
    Friend WithEvents uxpckHora As Recursos.LabelDate
    Friend WithEvents uxpckFecha As Recursos.LabelDate
    Friend WithEvents uxtxtNumero As Recursos.LabelText
    Friend WithEvents uxfndAlumno As Recursos.LabelBuscar
End Class
