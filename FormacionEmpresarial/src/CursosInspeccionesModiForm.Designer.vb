<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CursosInspeccionesModiForm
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
        Dim ToolTipRow11 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim ToolTipRow12 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Me.uxbtnGuardar = New System.Windows.Forms.Button()
        Me.uxbtnSalir = New System.Windows.Forms.Button()
        Me.uxgbx = New System.Windows.Forms.GroupBox()
        Me.uxfndCurso = New Recursos.LabelBuscar()
        Me.uxtxtObservaciones = New Recursos.LabelText()
        Me.uxcmbTipoEstado = New Recursos.LabelCombo()
        Me.uxpckFecha = New Recursos.LabelDate()
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxgbx.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(410, 495)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(476, 495)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxgbx
        '
        Me.uxgbx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxgbx.Controls.Add(Me.uxfndCurso)
        Me.uxgbx.Controls.Add(Me.uxtxtObservaciones)
        Me.uxgbx.Controls.Add(Me.uxcmbTipoEstado)
        Me.uxgbx.Controls.Add(Me.uxpckFecha)
        Me.uxgbx.Location = New System.Drawing.Point(6, 6)
        Me.uxgbx.Name = "uxgbx"
        Me.uxgbx.Size = New System.Drawing.Size(530, 485)
        Me.uxgbx.TabIndex = 0
        Me.uxgbx.TabStop = False
        Me.uxgbx.Text = "Datos de la inspección"
        '
        'uxfndCurso
        '
        Me.uxfndCurso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndCurso.AutoCargarDatos = True
        Me.uxfndCurso.BackColor = System.Drawing.Color.Transparent
        Me.uxfndCurso.Buscador = True
        Me.uxfndCurso.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.AlValidad
        Me.uxfndCurso.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndCurso.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndCurso.ControlEnlazado = Nothing
        Me.uxfndCurso.DataTable = Nothing
        Me.uxfndCurso.Estilo = Recursos.LabelBase.EstiloControl.Buscar
        '
        '
        '
        Me.uxfndCurso.Label.AutoSize = True
        Me.uxfndCurso.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndCurso.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndCurso.Label.Name = "uxlblEtiqueta"
        Me.uxfndCurso.Label.Size = New System.Drawing.Size(35, 13)
        Me.uxfndCurso.Label.TabIndex = 0
        Me.uxfndCurso.Label.Text = "Curso"
        Me.uxfndCurso.Location = New System.Drawing.Point(12, 20)
        Me.uxfndCurso.MargenPanelControles = -70
        Me.uxfndCurso.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndCurso.MiembroMostrar = "Nombre"
        Me.uxfndCurso.MiembroValor = "IdCurso"
        Me.uxfndCurso.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndCurso.Name = "uxfndCurso"
        Me.uxfndCurso.NombreCampo = "IdCurso"
        Me.uxfndCurso.NombreCampoMostrar = "Curso"
        Me.uxfndCurso.NombreParametro = "@IdCurso"
        Me.uxfndCurso.NombreParametroFiltrado = "Nombre"
        Me.uxfndCurso.ProcSelect = "up_fe_Cursos_Select"
        Me.uxfndCurso.Size = New System.Drawing.Size(494, 24)
        Me.uxfndCurso.TabIndex = 4
        Me.uxfndCurso.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndCurso.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Ninguno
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
        Me.uxtxtObservaciones.Estilo = Recursos.LabelBase.EstiloControl.Texto
        Me.uxtxtObservaciones.Formato = Nothing
        '
        '
        '
        Me.uxtxtObservaciones.Label.AutoSize = True
        Me.uxtxtObservaciones.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservaciones.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtObservaciones.Label.Name = "uxlblEtiqueta"
        Me.uxtxtObservaciones.Label.Size = New System.Drawing.Size(146, 13)
        Me.uxtxtObservaciones.Label.TabIndex = 0
        Me.uxtxtObservaciones.Label.Text = "Observaciones / comentarios"
        Me.uxtxtObservaciones.Location = New System.Drawing.Point(12, 92)
        Me.uxtxtObservaciones.MargenPanelControles = 0
        Me.uxtxtObservaciones.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtObservaciones.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtObservaciones.Multiline = True
        Me.uxtxtObservaciones.Name = "uxtxtObservaciones"
        Me.uxtxtObservaciones.NombreCampo = "Observaciones"
        Me.uxtxtObservaciones.NombreParametro = "@Observaciones"
        Me.uxtxtObservaciones.Size = New System.Drawing.Size(494, 384)
        Me.uxtxtObservaciones.TabIndex = 3
        Me.uxtxtObservaciones.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtObservaciones.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Ninguno
        '
        'uxcmbTipoEstado
        '
        Me.uxcmbTipoEstado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbTipoEstado.AutoCargarDatos = True
        Me.uxcmbTipoEstado.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipoEstado.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbTipoEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbTipoEstado.Estilo = Recursos.LabelBase.EstiloControl.Buscar
        '
        '
        '
        Me.uxcmbTipoEstado.Label.AutoSize = True
        Me.uxcmbTipoEstado.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipoEstado.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbTipoEstado.Label.Name = "uxlblEtiqueta"
        Me.uxcmbTipoEstado.Label.Size = New System.Drawing.Size(40, 13)
        Me.uxcmbTipoEstado.Label.TabIndex = 0
        Me.uxcmbTipoEstado.Label.Text = "Estado"
        Me.uxcmbTipoEstado.Location = New System.Drawing.Point(12, 68)
        Me.uxcmbTipoEstado.MargenPanelControles = -70
        Me.uxcmbTipoEstado.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbTipoEstado.MiembroMostrar = "Nombre"
        Me.uxcmbTipoEstado.MiembroValor = "IdTipo"
        Me.uxcmbTipoEstado.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbTipoEstado.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Cargado
        Me.uxcmbTipoEstado.Name = "uxcmbTipoEstado"
        Me.uxcmbTipoEstado.NombreCampo = "IdTipoEstado"
        Me.uxcmbTipoEstado.NombreParametro = "@IdTipoEstado"
        Me.uxcmbTipoEstado.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdTipoDefinicion", System.Data.DataRowVersion.Current, "51"))
        Me.uxcmbTipoEstado.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbTipoEstado.Size = New System.Drawing.Size(494, 24)
        Me.uxcmbTipoEstado.TabIndex = 2
        '
        'uxpckFecha
        '
        Me.uxpckFecha.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFecha.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckFecha.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Lunes
        Me.uxpckFecha.Estilo = Recursos.LabelBase.EstiloControl.Buscar
        Me.uxpckFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        '
        '
        '
        Me.uxpckFecha.Label.AutoSize = True
        Me.uxpckFecha.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFecha.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckFecha.Label.Name = "uxlblEtiqueta"
        Me.uxpckFecha.Label.Size = New System.Drawing.Size(36, 13)
        Me.uxpckFecha.Label.TabIndex = 0
        Me.uxpckFecha.Label.Text = "Fecha"
        Me.uxpckFecha.Location = New System.Drawing.Point(12, 44)
        Me.uxpckFecha.MargenPanelControles = -70
        Me.uxpckFecha.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckFecha.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxpckFecha.Name = "uxpckFecha"
        Me.uxpckFecha.NombreCampo = "Fecha"
        Me.uxpckFecha.NombreParametro = "@Fecha"
        Me.uxpckFecha.Size = New System.Drawing.Size(135, 24)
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
        Me.uxMenuGrid.Size = New System.Drawing.Size(61, 4)
        '
        'CursosInspeccionesModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonGuardar = Me.uxbtnGuardar
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(541, 553)
        Me.Controls.Add(Me.uxgbx)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "CursosInspeccionesModiForm"
        Me.NombreId = "@IdCursoInspeccion"
        Me.NombreIdRegistro = "IdCursoInspeccion"
        Me.ProcDelete = "up_fe_CursosInspecciones_Delete"
        Me.ProcInsert = "up_fe_CursosInspecciones_Insert"
        Me.ProcSelect = "up_fe_CursosInspecciones_Select"
        Me.ProcUpdate = "up_fe_CursosInspecciones_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Albaran16"
        Me.Text = "Añadir / modificar inspección de curso"
        ToolTipRow11.Control = Me.uxbtnGuardar
        ToolTipRow11.Texto = "Guarda los cambios realizados."
        ToolTipRow12.Control = Me.uxbtnSalir
        ToolTipRow12.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(ToolTipRow11)
        Me.ToolTipColeccion.Add(ToolTipRow12)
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
    Friend WithEvents uxcmbTipoEstado As Recursos.LabelCombo
    Friend WithEvents uxpckFecha As Recursos.LabelDate
    Friend WithEvents uxfndCurso As Recursos.LabelBuscar
End Class
