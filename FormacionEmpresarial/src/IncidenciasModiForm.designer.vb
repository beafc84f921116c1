<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IncidenciasModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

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
		Me.components = New System.ComponentModel.Container()
		Dim ToolTipRow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
		Dim ToolTipRow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
		Me.uxbtnGuardar = New System.Windows.Forms.Button()
		Me.uxbtnSalir = New System.Windows.Forms.Button()
		Me.uxgbx = New System.Windows.Forms.GroupBox()
		Me.uxtxtCorreccion = New Recursos.LabelText()
		Me.uxcmbTipo = New Recursos.LabelCombo()
		Me.uxpckFechaCorreccion = New Recursos.LabelDate()
		Me.uxtxtObservaciones = New Recursos.LabelText()
		Me.uxpckFecha = New Recursos.LabelDate()
		Me.uxtxtNumero = New Recursos.LabelText()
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
		Me.uxbtnGuardar.Location = New System.Drawing.Point(486, 522)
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
		Me.uxbtnSalir.Location = New System.Drawing.Point(552, 522)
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
		Me.uxgbx.Controls.Add(Me.uxtxtCorreccion)
		Me.uxgbx.Controls.Add(Me.uxcmbTipo)
		Me.uxgbx.Controls.Add(Me.uxpckFechaCorreccion)
		Me.uxgbx.Controls.Add(Me.uxtxtObservaciones)
		Me.uxgbx.Controls.Add(Me.uxpckFecha)
		Me.uxgbx.Controls.Add(Me.uxtxtNumero)
		Me.uxgbx.Location = New System.Drawing.Point(6, 6)
		Me.uxgbx.Name = "uxgbx"
		Me.uxgbx.Size = New System.Drawing.Size(606, 512)
		Me.uxgbx.TabIndex = 0
		Me.uxgbx.TabStop = False
		Me.uxgbx.Text = "Datos de la incidencia"
		'
		'uxtxtCorreccion
		'
		Me.uxtxtCorreccion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.uxtxtCorreccion.BackColor = System.Drawing.Color.Transparent
		Me.uxtxtCorreccion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
		Me.uxtxtCorreccion.ColorFoco = System.Drawing.Color.LightCyan
		Me.uxtxtCorreccion.Estilo = Recursos.LabelBase.EstiloControl.GB
		Me.uxtxtCorreccion.Formato = Nothing
		Me.uxtxtCorreccion.Label.AutoSize = True
		Me.uxtxtCorreccion.Label.BackColor = System.Drawing.Color.Transparent
		Me.uxtxtCorreccion.Label.Location = New System.Drawing.Point(0, 3)
		Me.uxtxtCorreccion.Label.Name = "uxlblEtiqueta"
		Me.uxtxtCorreccion.Label.Size = New System.Drawing.Size(58, 13)
		Me.uxtxtCorreccion.Label.TabIndex = 0
		Me.uxtxtCorreccion.Label.Text = "Corrección"
		Me.uxtxtCorreccion.Location = New System.Drawing.Point(17, 300)
		Me.uxtxtCorreccion.MargenPanelControles = -50
		Me.uxtxtCorreccion.Margin = New System.Windows.Forms.Padding(0)
		Me.uxtxtCorreccion.MinimumSize = New System.Drawing.Size(0, 24)
		Me.uxtxtCorreccion.Multiline = True
		Me.uxtxtCorreccion.Name = "uxtxtCorreccion"
		Me.uxtxtCorreccion.NombreCampo = "Correccion"
		Me.uxtxtCorreccion.NombreParametro = "@Correccion"
		Me.uxtxtCorreccion.Size = New System.Drawing.Size(572, 200)
		Me.uxtxtCorreccion.TabIndex = 5
		Me.uxtxtCorreccion.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.uxtxtCorreccion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Cualquiera
		'
		'uxcmbTipo
		'
		Me.uxcmbTipo.AutoCargarDatos = True
		Me.uxcmbTipo.BackColor = System.Drawing.Color.Transparent
		Me.uxcmbTipo.ColorFoco = System.Drawing.Color.LightCyan
		Me.uxcmbTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
		Me.uxcmbTipo.Estilo = Recursos.LabelBase.EstiloControl.Normal
		Me.uxcmbTipo.Label.AutoSize = True
		Me.uxcmbTipo.Label.BackColor = System.Drawing.Color.Transparent
		Me.uxcmbTipo.Label.Location = New System.Drawing.Point(0, 3)
		Me.uxcmbTipo.Label.Name = "uxlblEtiqueta"
		Me.uxcmbTipo.Label.Size = New System.Drawing.Size(27, 13)
		Me.uxcmbTipo.Label.TabIndex = 0
		Me.uxcmbTipo.Label.Text = "Tipo"
		Me.uxcmbTipo.Location = New System.Drawing.Point(170, 22)
		Me.uxcmbTipo.MargenPanelControles = -70
		Me.uxcmbTipo.Margin = New System.Windows.Forms.Padding(0)
		Me.uxcmbTipo.MiembroMostrar = "Nombre"
		Me.uxcmbTipo.MiembroValor = "IdTipo"
		Me.uxcmbTipo.MinimumSize = New System.Drawing.Size(0, 24)
		Me.uxcmbTipo.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.UnoSeleccionado
		Me.uxcmbTipo.Name = "uxcmbTipo"
		Me.uxcmbTipo.NombreCampo = "IdTipo"
		Me.uxcmbTipo.NombreParametro = "@IdTipo"
		Me.uxcmbTipo.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, CType("63", Object)))
		Me.uxcmbTipo.ProcSelect = "up_fe_Tipos_Select"
		Me.uxcmbTipo.Size = New System.Drawing.Size(257, 24)
		Me.uxcmbTipo.TabIndex = 1
		'
		'uxpckFechaCorreccion
		'
		Me.uxpckFechaCorreccion.BackColor = System.Drawing.Color.Transparent
		Me.uxpckFechaCorreccion.ColorFoco = System.Drawing.Color.LightCyan
		Me.uxpckFechaCorreccion.DateChecked = False
		Me.uxpckFechaCorreccion.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Lunes
		Me.uxpckFechaCorreccion.Estilo = Recursos.LabelBase.EstiloControl.Normal
		Me.uxpckFechaCorreccion.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		Me.uxpckFechaCorreccion.Label.AutoSize = True
		Me.uxpckFechaCorreccion.Label.BackColor = System.Drawing.Color.Transparent
		Me.uxpckFechaCorreccion.Label.Location = New System.Drawing.Point(0, 3)
		Me.uxpckFechaCorreccion.Label.Name = "uxlblEtiqueta"
		Me.uxpckFechaCorreccion.Label.Size = New System.Drawing.Size(103, 13)
		Me.uxpckFechaCorreccion.Label.TabIndex = 0
		Me.uxpckFechaCorreccion.Label.Text = "Fecha de corrección"
		Me.uxpckFechaCorreccion.Location = New System.Drawing.Point(17, 276)
		Me.uxpckFechaCorreccion.MargenPanelControles = 40
		Me.uxpckFechaCorreccion.Margin = New System.Windows.Forms.Padding(0)
		Me.uxpckFechaCorreccion.MinimumSize = New System.Drawing.Size(0, 24)
		Me.uxpckFechaCorreccion.Name = "uxpckFechaCorreccion"
		Me.uxpckFechaCorreccion.NombreCampo = "FechaCorreccion"
		Me.uxpckFechaCorreccion.NombreParametro = "@FechaCorreccion"
		Me.uxpckFechaCorreccion.Size = New System.Drawing.Size(257, 24)
		Me.uxpckFechaCorreccion.TabIndex = 4
		'
		'uxtxtObservaciones
		'
		Me.uxtxtObservaciones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.uxtxtObservaciones.BackColor = System.Drawing.Color.Transparent
		Me.uxtxtObservaciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
		Me.uxtxtObservaciones.ColorFoco = System.Drawing.Color.LightCyan
		Me.uxtxtObservaciones.Estilo = Recursos.LabelBase.EstiloControl.GB
		Me.uxtxtObservaciones.Formato = Nothing
		Me.uxtxtObservaciones.Label.AutoSize = True
		Me.uxtxtObservaciones.Label.BackColor = System.Drawing.Color.Transparent
		Me.uxtxtObservaciones.Label.Location = New System.Drawing.Point(0, 3)
		Me.uxtxtObservaciones.Label.Name = "uxlblEtiqueta"
		Me.uxtxtObservaciones.Label.Size = New System.Drawing.Size(78, 13)
		Me.uxtxtObservaciones.Label.TabIndex = 0
		Me.uxtxtObservaciones.Label.Text = "Observaciones"
		Me.uxtxtObservaciones.Location = New System.Drawing.Point(17, 72)
		Me.uxtxtObservaciones.MargenPanelControles = -50
		Me.uxtxtObservaciones.Margin = New System.Windows.Forms.Padding(0)
		Me.uxtxtObservaciones.MinimumSize = New System.Drawing.Size(0, 24)
		Me.uxtxtObservaciones.Multiline = True
		Me.uxtxtObservaciones.Name = "uxtxtObservaciones"
		Me.uxtxtObservaciones.NombreCampo = "Observaciones"
		Me.uxtxtObservaciones.NombreParametro = "@Observaciones"
		Me.uxtxtObservaciones.Size = New System.Drawing.Size(572, 200)
		Me.uxtxtObservaciones.TabIndex = 3
		Me.uxtxtObservaciones.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.uxtxtObservaciones.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Cualquiera
		'
		'uxpckFecha
		'
		Me.uxpckFecha.BackColor = System.Drawing.Color.Transparent
		Me.uxpckFecha.ColorFoco = System.Drawing.Color.LightCyan
		Me.uxpckFecha.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Lunes
		Me.uxpckFecha.Estilo = Recursos.LabelBase.EstiloControl.Normal
		Me.uxpckFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		Me.uxpckFecha.Label.AutoSize = True
		Me.uxpckFecha.Label.BackColor = System.Drawing.Color.Transparent
		Me.uxpckFecha.Label.Location = New System.Drawing.Point(0, 3)
		Me.uxpckFecha.Label.Name = "uxlblEtiqueta"
		Me.uxpckFecha.Label.Size = New System.Drawing.Size(36, 13)
		Me.uxpckFecha.Label.TabIndex = 0
		Me.uxpckFecha.Label.Text = "Fecha"
		Me.uxpckFecha.Location = New System.Drawing.Point(17, 46)
		Me.uxpckFecha.MargenPanelControles = -50
		Me.uxpckFecha.Margin = New System.Windows.Forms.Padding(0)
		Me.uxpckFecha.MinimumSize = New System.Drawing.Size(0, 24)
		Me.uxpckFecha.Name = "uxpckFecha"
		Me.uxpckFecha.NombreCampo = "Fecha"
		Me.uxpckFecha.NombreParametro = "@Fecha"
		Me.uxpckFecha.ShowCheckBox = False
		Me.uxpckFecha.Size = New System.Drawing.Size(145, 24)
		Me.uxpckFecha.TabIndex = 2
		'
		'uxtxtNumero
		'
		Me.uxtxtNumero.BackColor = System.Drawing.Color.Transparent
		Me.uxtxtNumero.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
		Me.uxtxtNumero.ColorFoco = System.Drawing.Color.LightCyan
		Me.uxtxtNumero.Enabled = False
		Me.uxtxtNumero.Estilo = Recursos.LabelBase.EstiloControl.Normal
		Me.uxtxtNumero.Formato = Nothing
		Me.uxtxtNumero.Label.AutoSize = True
		Me.uxtxtNumero.Label.BackColor = System.Drawing.Color.Transparent
		Me.uxtxtNumero.Label.Location = New System.Drawing.Point(0, 3)
		Me.uxtxtNumero.Label.Name = "uxlblEtiqueta"
		Me.uxtxtNumero.Label.Size = New System.Drawing.Size(44, 13)
		Me.uxtxtNumero.Label.TabIndex = 0
		Me.uxtxtNumero.Label.Text = "Número"
		Me.uxtxtNumero.Location = New System.Drawing.Point(17, 22)
		Me.uxtxtNumero.MargenPanelControles = -50
		Me.uxtxtNumero.Margin = New System.Windows.Forms.Padding(0)
		Me.uxtxtNumero.MinimumSize = New System.Drawing.Size(0, 24)
		Me.uxtxtNumero.Multiline = False
		Me.uxtxtNumero.Name = "uxtxtNumero"
		Me.uxtxtNumero.NombreCampo = "Numero"
		Me.uxtxtNumero.NombreParametro = "@Numero"
		Me.uxtxtNumero.Size = New System.Drawing.Size(145, 24)
		Me.uxtxtNumero.TabIndex = 0
		Me.uxtxtNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.uxtxtNumero.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Cualquiera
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
		'IncidenciasModiForm
		'
		Me.AcceptButton = Me.uxbtnGuardar
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BotonGuardar = Me.uxbtnGuardar
		Me.BotonSalir = Me.uxbtnSalir
		Me.ClientSize = New System.Drawing.Size(617, 580)
		Me.Controls.Add(Me.uxgbx)
		Me.Controls.Add(Me.uxbtnSalir)
		Me.Controls.Add(Me.uxbtnGuardar)
		Me.DoubleBuffered = True
		Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MinimumSize = New System.Drawing.Size(300, 300)
		Me.Name = "IncidenciasModiForm"
		Me.NombreId = "@IdIncidencia"
		Me.NombreIdRegistro = "IdIncidencia"
		Me.ProcDelete = "up_fe_Incidencias_Delete"
		Me.ProcInsert = "up_fe_Incidencias_Insert"
		Me.ProcSelect = "up_fe_Incidencias_Select"
		Me.ProcUpdate = "up_fe_Incidencias_Update"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Tag = "AtencionVerde16"
		Me.Text = "Añadir / modificar incidencia"
		ToolTipRow1.Control = Me.uxbtnGuardar
		ToolTipRow1.Texto = "Guarda los cambios realizados."
		ToolTipRow2.Control = Me.uxbtnSalir
		ToolTipRow2.Texto = "Cierra el formulario actual."
		Me.ToolTipColeccion.Add(ToolTipRow1)
		Me.ToolTipColeccion.Add(ToolTipRow2)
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
    Friend WithEvents uxpckFecha As Recursos.LabelDate
    Friend WithEvents uxtxtObservaciones As Recursos.LabelText
	Friend WithEvents uxtxtNumero As Recursos.LabelText
	Friend WithEvents uxpckFechaCorreccion As Recursos.LabelDate
	Friend WithEvents uxcmbTipo As Recursos.LabelCombo
	Friend WithEvents uxtxtCorreccion As Recursos.LabelText

End Class
