<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DelegacionesModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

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
        Me.uxGroupBox = New System.Windows.Forms.GroupBox()
        Me.uxcmbActivo = New Recursos.LabelCombo()
        Me.uxtxtCodigoCuentaContable = New Recursos.LabelText()
        Me.uxlblProvincia = New System.Windows.Forms.Label()
        Me.uxcmbProvincia = New System.Windows.Forms.ComboBox()
        Me.uxlblPais = New System.Windows.Forms.Label()
        Me.uxcmbPais = New System.Windows.Forms.ComboBox()
        Me.uxlblPoblacion = New System.Windows.Forms.Label()
        Me.uxtxtPoblacion = New System.Windows.Forms.TextBox()
        Me.uxlblCodigoPostal = New System.Windows.Forms.Label()
        Me.uxtxtCodigoPostal = New System.Windows.Forms.TextBox()
        Me.uxlblDireccion = New System.Windows.Forms.Label()
        Me.uxtxtDireccion = New System.Windows.Forms.TextBox()
        Me.uxlblNombre = New System.Windows.Forms.Label()
        Me.uxtxtNombre = New System.Windows.Forms.TextBox()
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxGroupBox.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'uxbtnGuardar
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(454, 201)
        Me.uxbtnGuardar.Name = "uxbtnGuardar"
        Me.uxbtnGuardar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnGuardar.TabIndex = 1
        Me.uxbtnGuardar.Tag = "Guardar"
        Me.uxbtnGuardar.Text = "Guardar"
        Me.uxbtnGuardar.UseVisualStyleBackColor = True
        'uxbtnSalir
        Me.uxbtnSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.uxbtnSalir.Location = New System.Drawing.Point(520, 201)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        'uxGroupBox
        Me.uxGroupBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxGroupBox.Controls.Add(Me.uxcmbActivo)
        Me.uxGroupBox.Controls.Add(Me.uxtxtCodigoCuentaContable)
        Me.uxGroupBox.Controls.Add(Me.uxlblProvincia)
        Me.uxGroupBox.Controls.Add(Me.uxcmbProvincia)
        Me.uxGroupBox.Controls.Add(Me.uxlblPais)
        Me.uxGroupBox.Controls.Add(Me.uxcmbPais)
        Me.uxGroupBox.Controls.Add(Me.uxlblPoblacion)
        Me.uxGroupBox.Controls.Add(Me.uxtxtPoblacion)
        Me.uxGroupBox.Controls.Add(Me.uxlblCodigoPostal)
        Me.uxGroupBox.Controls.Add(Me.uxtxtCodigoPostal)
        Me.uxGroupBox.Controls.Add(Me.uxlblDireccion)
        Me.uxGroupBox.Controls.Add(Me.uxtxtDireccion)
        Me.uxGroupBox.Controls.Add(Me.uxlblNombre)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNombre)
        Me.uxGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.uxGroupBox.Name = "uxGroupBox"
        Me.uxGroupBox.Size = New System.Drawing.Size(568, 183)
        Me.uxGroupBox.TabIndex = 0
        Me.uxGroupBox.TabStop = False
        Me.uxGroupBox.Text = "Datos de la delegación"
        'uxcmbActivo
        Me.uxcmbActivo.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbActivo.CargarConSiNo = True
        Me.uxcmbActivo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbActivo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbActivo.Estilo = Recursos.LabelBase.EstiloControl.cboG
        Me.uxcmbActivo.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.G
        Me.uxcmbActivo.Label.AutoSize = True
        Me.uxcmbActivo.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbActivo.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbActivo.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbActivo.Label.Name = "uxlblEtiqueta"
        Me.uxcmbActivo.Label.Size = New System.Drawing.Size(37, 13)
        Me.uxcmbActivo.Label.TabIndex = 0
        Me.uxcmbActivo.Label.Text = "Activo"
        Me.uxcmbActivo.Location = New System.Drawing.Point(258, 136)
        Me.uxcmbActivo.MargenPanelControles = -58
        Me.uxcmbActivo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbActivo.MiembroMostrar = ""
        Me.uxcmbActivo.MiembroValor = ""
        Me.uxcmbActivo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbActivo.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.SeleccionAPrimerResultado
        Me.uxcmbActivo.Name = "uxcmbActivo"
        Me.uxcmbActivo.NombreCampo = "Activo"
        Me.uxcmbActivo.NombreParametro = "@Activo"
        Me.uxcmbActivo.ProcSelect = ""
        Me.uxcmbActivo.Size = New System.Drawing.Size(108, 24)
        Me.uxcmbActivo.TabIndex = 13
        'uxtxtCodigoCuentaContable
        Me.uxtxtCodigoCuentaContable.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigoCuentaContable.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCodigoCuentaContable.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCodigoCuentaContable.Estilo = Recursos.LabelBase.EstiloControl.txtG
        Me.uxtxtCodigoCuentaContable.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.G
        Me.uxtxtCodigoCuentaContable.Formato = Nothing
        Me.uxtxtCodigoCuentaContable.Label.AutoSize = True
        Me.uxtxtCodigoCuentaContable.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigoCuentaContable.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtCodigoCuentaContable.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCodigoCuentaContable.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCodigoCuentaContable.Label.Size = New System.Drawing.Size(135, 13)
        Me.uxtxtCodigoCuentaContable.Label.TabIndex = 0
        Me.uxtxtCodigoCuentaContable.Label.Text = "Código de cuenta contable"
        Me.uxtxtCodigoCuentaContable.Location = New System.Drawing.Point(10, 136)
        Me.uxtxtCodigoCuentaContable.MargenPanelControles = 25
        Me.uxtxtCodigoCuentaContable.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCodigoCuentaContable.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCodigoCuentaContable.Name = "uxtxtCodigoCuentaContable"
        Me.uxtxtCodigoCuentaContable.NombreCampo = "CodigoCuentaContable"
        Me.uxtxtCodigoCuentaContable.NombreParametro = "@CodigoCuentaContable"
        Me.uxtxtCodigoCuentaContable.Size = New System.Drawing.Size(233, 24)
        Me.uxtxtCodigoCuentaContable.TabIndex = 12
        Me.uxtxtCodigoCuentaContable.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtCodigoCuentaContable.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Normal
        'uxlblProvincia
        Me.uxlblProvincia.AutoSize = True
        Me.uxlblProvincia.Enabled = False
        Me.uxlblProvincia.Location = New System.Drawing.Point(255, 113)
        Me.uxlblProvincia.Name = "uxlblProvincia"
        Me.uxlblProvincia.Size = New System.Drawing.Size(50, 13)
        Me.uxlblProvincia.TabIndex = 10
        Me.uxlblProvincia.Text = "Provincia"
        'uxcmbProvincia
        Me.uxcmbProvincia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbProvincia.Enabled = False
        Me.uxcmbProvincia.FormattingEnabled = True
        Me.uxcmbProvincia.Location = New System.Drawing.Point(311, 110)
        Me.uxcmbProvincia.Name = "uxcmbProvincia"
        Me.uxcmbProvincia.Size = New System.Drawing.Size(238, 21)
        Me.uxcmbProvincia.TabIndex = 11
        'uxlblPais
        Me.uxlblPais.AutoSize = True
        Me.uxlblPais.Location = New System.Drawing.Point(7, 113)
        Me.uxlblPais.Name = "uxlblPais"
        Me.uxlblPais.Size = New System.Drawing.Size(26, 13)
        Me.uxlblPais.TabIndex = 8
        Me.uxlblPais.Text = "País"
        'uxcmbPais
        Me.uxcmbPais.FormattingEnabled = True
        Me.uxcmbPais.Location = New System.Drawing.Point(82, 110)
        Me.uxcmbPais.Name = "uxcmbPais"
        Me.uxcmbPais.Size = New System.Drawing.Size(161, 21)
        Me.uxcmbPais.TabIndex = 9
        'uxlblPoblacion
        Me.uxlblPoblacion.AutoSize = True
        Me.uxlblPoblacion.Location = New System.Drawing.Point(191, 86)
        Me.uxlblPoblacion.Name = "uxlblPoblacion"
        Me.uxlblPoblacion.Size = New System.Drawing.Size(52, 13)
        Me.uxlblPoblacion.TabIndex = 6
        Me.uxlblPoblacion.Text = "Población"
        'uxtxtPoblacion
        Me.uxtxtPoblacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtPoblacion.Location = New System.Drawing.Point(249, 83)
        Me.uxtxtPoblacion.Name = "uxtxtPoblacion"
        Me.uxtxtPoblacion.Size = New System.Drawing.Size(300, 21)
        Me.uxtxtPoblacion.TabIndex = 7
        'uxlblCodigoPostal
        Me.uxlblCodigoPostal.AutoSize = True
        Me.uxlblCodigoPostal.Location = New System.Drawing.Point(7, 86)
        Me.uxlblCodigoPostal.Name = "uxlblCodigoPostal"
        Me.uxlblCodigoPostal.Size = New System.Drawing.Size(72, 13)
        Me.uxlblCodigoPostal.TabIndex = 4
        Me.uxlblCodigoPostal.Text = "Código postal"
        'uxtxtCodigoPostal
        Me.uxtxtCodigoPostal.Location = New System.Drawing.Point(82, 83)
        Me.uxtxtCodigoPostal.Name = "uxtxtCodigoPostal"
        Me.uxtxtCodigoPostal.Size = New System.Drawing.Size(97, 21)
        Me.uxtxtCodigoPostal.TabIndex = 5
        'uxlblDireccion
        Me.uxlblDireccion.AutoSize = True
        Me.uxlblDireccion.Location = New System.Drawing.Point(7, 59)
        Me.uxlblDireccion.Name = "uxlblDireccion"
        Me.uxlblDireccion.Size = New System.Drawing.Size(50, 13)
        Me.uxlblDireccion.TabIndex = 2
        Me.uxlblDireccion.Text = "Dirección"
        'uxtxtDireccion
        Me.uxtxtDireccion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtDireccion.Location = New System.Drawing.Point(82, 56)
        Me.uxtxtDireccion.Name = "uxtxtDireccion"
        Me.uxtxtDireccion.Size = New System.Drawing.Size(467, 21)
        Me.uxtxtDireccion.TabIndex = 3
        'uxlblNombre
        Me.uxlblNombre.AutoSize = True
        Me.uxlblNombre.Location = New System.Drawing.Point(7, 32)
        Me.uxlblNombre.Name = "uxlblNombre"
        Me.uxlblNombre.Size = New System.Drawing.Size(44, 13)
        Me.uxlblNombre.TabIndex = 0
        Me.uxlblNombre.Text = "Nombre"
        'uxtxtNombre
        Me.uxtxtNombre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtNombre.Location = New System.Drawing.Point(82, 29)
        Me.uxtxtNombre.Name = "uxtxtNombre"
        Me.uxtxtNombre.Size = New System.Drawing.Size(467, 21)
        Me.uxtxtNombre.TabIndex = 1
        'uxErrorProvider
        Me.uxErrorProvider.BlinkRate = 200
        Me.uxErrorProvider.ContainerControl = Me
        'uxMenuGrid
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.Grid = Nothing
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(61, 4)
        'DelegacionesModiForm
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(592, 266)
        Me.Controls.Add(Me.uxGroupBox)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(600, 300)
        Me.Name = "DelegacionesModiForm"
        Me.NombreId = "@IdDelegacion"
        Me.NombreIdRegistro = "IdDelegacion"
        Me.ProcDelete = "up_fe_Delegaciones_Delete"
        Me.ProcInsert = "up_fe_Delegaciones_Insert"
        Me.ProcSelect = "up_fe_Delegaciones_Select"
        Me.ProcUpdate = "up_fe_Delegaciones_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "CasaVerde16"
        Me.Text = "Añadir / modificar delegación"
        ToolTipRow1.Control = Me.uxbtnGuardar
        ToolTipRow1.Texto = "Guarda los cambios realizados."
        ToolTipRow2.Control = Me.uxbtnSalir
        ToolTipRow2.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(ToolTipRow1)
        Me.ToolTipColeccion.Add(ToolTipRow2)
        Me.uxGroupBox.ResumeLayout(False)
        Me.uxGroupBox.PerformLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents uxlblNombre As System.Windows.Forms.Label
    Friend WithEvents uxtxtNombre As System.Windows.Forms.TextBox
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxlblCodigoPostal As System.Windows.Forms.Label
    Friend WithEvents uxtxtCodigoPostal As System.Windows.Forms.TextBox
    Friend WithEvents uxlblDireccion As System.Windows.Forms.Label
    Friend WithEvents uxtxtDireccion As System.Windows.Forms.TextBox
    Friend WithEvents uxlblProvincia As System.Windows.Forms.Label
    Friend WithEvents uxcmbProvincia As System.Windows.Forms.ComboBox
    Friend WithEvents uxlblPais As System.Windows.Forms.Label
    Friend WithEvents uxcmbPais As System.Windows.Forms.ComboBox
    Friend WithEvents uxlblPoblacion As System.Windows.Forms.Label
    Friend WithEvents uxtxtPoblacion As System.Windows.Forms.TextBox
    Friend WithEvents uxtxtCodigoCuentaContable As Recursos.LabelText
    Friend WithEvents uxcmbActivo As Recursos.LabelCombo

End Class
