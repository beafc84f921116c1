<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgramacionAvisosConfiguracionModiForm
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
        Dim RecursosComunControlUXToolTipRow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim RecursosComunControlUXToolTipRow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Me.uxbtnGuardar = New System.Windows.Forms.Button()
        Me.uxbtnSalir = New System.Windows.Forms.Button()
        Me.uxgbx = New System.Windows.Forms.GroupBox()
        Me.uxlblServidorSMTP = New System.Windows.Forms.Label()
        Me.uxlblTextoServidorSMTP = New System.Windows.Forms.Label()
        Me.uxtxtPieTextoMail = New Recursos.LabelText()
        Me.uxtxtCabeceraTextoMail = New Recursos.LabelText()
        Me.uxcboCuentaCorreo = New Recursos.LabelCombo()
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
        Me.uxbtnGuardar.Location = New System.Drawing.Point(520, 311)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(586, 311)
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
        Me.uxgbx.Controls.Add(Me.uxlblServidorSMTP)
        Me.uxgbx.Controls.Add(Me.uxlblTextoServidorSMTP)
        Me.uxgbx.Controls.Add(Me.uxtxtPieTextoMail)
        Me.uxgbx.Controls.Add(Me.uxtxtCabeceraTextoMail)
        Me.uxgbx.Controls.Add(Me.uxcboCuentaCorreo)
        Me.uxgbx.Location = New System.Drawing.Point(6, 6)
        Me.uxgbx.Name = "uxgbx"
        Me.uxgbx.Size = New System.Drawing.Size(640, 301)
        Me.uxgbx.TabIndex = 0
        Me.uxgbx.TabStop = False
        Me.uxgbx.Text = "Datos del aviso"
        '
        'uxlblServidorSMTP
        '
        Me.uxlblServidorSMTP.Location = New System.Drawing.Point(177, 44)
        Me.uxlblServidorSMTP.Name = "uxlblServidorSMTP"
        Me.uxlblServidorSMTP.Size = New System.Drawing.Size(457, 13)
        Me.uxlblServidorSMTP.TabIndex = 5
        '
        'uxlblTextoServidorSMTP
        '
        Me.uxlblTextoServidorSMTP.AutoSize = True
        Me.uxlblTextoServidorSMTP.Location = New System.Drawing.Point(4, 44)
        Me.uxlblTextoServidorSMTP.Name = "uxlblTextoServidorSMTP"
        Me.uxlblTextoServidorSMTP.Size = New System.Drawing.Size(173, 13)
        Me.uxlblTextoServidorSMTP.TabIndex = 4
        Me.uxlblTextoServidorSMTP.Text = "Servidor de correo saliente (SMTP)"
        '
        'uxtxtPieTextoMail
        '
        Me.uxtxtPieTextoMail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtPieTextoMail.AutoCubrir = False
        Me.uxtxtPieTextoMail.AutoGuardar = False
        Me.uxtxtPieTextoMail.AutoScroll = True
        Me.uxtxtPieTextoMail.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtPieTextoMail.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtPieTextoMail.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtPieTextoMail.Estilo = Recursos.LabelBase.EstiloControl.Doble
        Me.uxtxtPieTextoMail.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtPieTextoMail.Formato = Nothing
        Me.uxtxtPieTextoMail.Label.AutoSize = True
        Me.uxtxtPieTextoMail.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtPieTextoMail.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtPieTextoMail.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtPieTextoMail.Label.Name = "uxlblEtiqueta"
        Me.uxtxtPieTextoMail.Label.Size = New System.Drawing.Size(67, 13)
        Me.uxtxtPieTextoMail.Label.TabIndex = 0
        Me.uxtxtPieTextoMail.Label.Text = "Pie del aviso"
        Me.uxtxtPieTextoMail.Location = New System.Drawing.Point(3, 181)
        Me.uxtxtPieTextoMail.MargenPanelControles = 65
        Me.uxtxtPieTextoMail.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtPieTextoMail.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtPieTextoMail.Multiline = True
        Me.uxtxtPieTextoMail.Name = "uxtxtPieTextoMail"
        Me.uxtxtPieTextoMail.NombreCampo = "PieTextoMail"
        Me.uxtxtPieTextoMail.NombreParametro = "@PieTextoMail"
        Me.uxtxtPieTextoMail.Size = New System.Drawing.Size(609, 116)
        Me.uxtxtPieTextoMail.TabIndex = 3
        Me.uxtxtPieTextoMail.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtPieTextoMail.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Textos
        '
        'uxtxtCabeceraTextoMail
        '
        Me.uxtxtCabeceraTextoMail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtCabeceraTextoMail.AutoCubrir = False
        Me.uxtxtCabeceraTextoMail.AutoGuardar = False
        Me.uxtxtCabeceraTextoMail.AutoScroll = True
        Me.uxtxtCabeceraTextoMail.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCabeceraTextoMail.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCabeceraTextoMail.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCabeceraTextoMail.Estilo = Recursos.LabelBase.EstiloControl.Doble
        Me.uxtxtCabeceraTextoMail.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtCabeceraTextoMail.Formato = Nothing
        Me.uxtxtCabeceraTextoMail.Label.AutoSize = True
        Me.uxtxtCabeceraTextoMail.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCabeceraTextoMail.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtCabeceraTextoMail.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCabeceraTextoMail.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCabeceraTextoMail.Label.Size = New System.Drawing.Size(98, 13)
        Me.uxtxtCabeceraTextoMail.Label.TabIndex = 0
        Me.uxtxtCabeceraTextoMail.Label.Text = "Cabecera del aviso"
        Me.uxtxtCabeceraTextoMail.Location = New System.Drawing.Point(3, 65)
        Me.uxtxtCabeceraTextoMail.MargenPanelControles = 65
        Me.uxtxtCabeceraTextoMail.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCabeceraTextoMail.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCabeceraTextoMail.Multiline = True
        Me.uxtxtCabeceraTextoMail.Name = "uxtxtCabeceraTextoMail"
        Me.uxtxtCabeceraTextoMail.NombreCampo = "CabeceraTextoMail"
        Me.uxtxtCabeceraTextoMail.NombreParametro = "@CabeceraTextoMail"
        Me.uxtxtCabeceraTextoMail.Size = New System.Drawing.Size(609, 116)
        Me.uxtxtCabeceraTextoMail.TabIndex = 2
        Me.uxtxtCabeceraTextoMail.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtCabeceraTextoMail.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Textos
        '
        'uxcboCuentaCorreo
        '
        Me.uxcboCuentaCorreo.AnadirElementoSinAsignar = True
        Me.uxcboCuentaCorreo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcboCuentaCorreo.AutoCargarDatos = True
        Me.uxcboCuentaCorreo.AutoCubrir = False
        Me.uxcboCuentaCorreo.AutoGuardar = False
        Me.uxcboCuentaCorreo.BackColor = System.Drawing.Color.Transparent
        Me.uxcboCuentaCorreo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcboCuentaCorreo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcboCuentaCorreo.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxcboCuentaCorreo.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxcboCuentaCorreo.Label.AutoSize = True
        Me.uxcboCuentaCorreo.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcboCuentaCorreo.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcboCuentaCorreo.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcboCuentaCorreo.Label.Name = "uxlblEtiqueta"
        Me.uxcboCuentaCorreo.Label.Size = New System.Drawing.Size(89, 13)
        Me.uxcboCuentaCorreo.Label.TabIndex = 0
        Me.uxcboCuentaCorreo.Label.Text = "Cuenta de correo"
        Me.uxcboCuentaCorreo.Location = New System.Drawing.Point(3, 17)
        Me.uxcboCuentaCorreo.MargenPanelControles = 65
        Me.uxcboCuentaCorreo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcboCuentaCorreo.MiembroMostrar = "cuentaCorreo"
        Me.uxcboCuentaCorreo.MiembroValor = "idAvisoPorMailCuenta"
        Me.uxcboCuentaCorreo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcboCuentaCorreo.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Pasar
        Me.uxcboCuentaCorreo.Name = "uxcboCuentaCorreo"
        Me.uxcboCuentaCorreo.NombreCampo = "IdAvisoPorMailCuenta"
        Me.uxcboCuentaCorreo.NombreParametro = "@IdAvisoPorMailCuenta"
        Me.uxcboCuentaCorreo.ProcSelect = "up_avisosPorMailCuentas_Select_Corto"
        Me.uxcboCuentaCorreo.Size = New System.Drawing.Size(609, 24)
        Me.uxcboCuentaCorreo.TabIndex = 0
        Me.uxcboCuentaCorreo.UsarComboEscribe = True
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
        'ProgramacionAvisosConfiguracionModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoCubrir = False
        Me.AutoGuardar = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonGuardar = Me.uxbtnGuardar
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(651, 369)
        Me.Controls.Add(Me.uxgbx)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "ProgramacionAvisosConfiguracionModiForm"
        Me.NombreId = "@idAvisoPorMailConfiguracion"
        Me.NombreIdRegistro = "idAvisoPorMailConfiguracion"
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_fe_avisosPorMailConfiguracion_Select"
        Me.ProcUpdate = "up_fe_avisosPorMailConfiguracion_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Configurar16"
        Me.Text = "Configuración de avisos automáticos"
        RecursosComunControlUXToolTipRow1.Control = Me.uxbtnGuardar
        RecursosComunControlUXToolTipRow1.Texto = "Guarda los cambios realizados."
        RecursosComunControlUXToolTipRow2.Control = Me.uxbtnSalir
        RecursosComunControlUXToolTipRow2.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(RecursosComunControlUXToolTipRow1)
        Me.ToolTipColeccion.Add(RecursosComunControlUXToolTipRow2)
        CType(Me.myPictureBoxOpciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbx.ResumeLayout(False)
        Me.uxgbx.PerformLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxgbx As System.Windows.Forms.GroupBox
    Friend WithEvents uxtxtPieTextoMail As Recursos.LabelText
    Friend WithEvents uxtxtCabeceraTextoMail As Recursos.LabelText
    Friend WithEvents uxcboCuentaCorreo As Recursos.LabelCombo
    Friend WithEvents uxlblServidorSMTP As System.Windows.Forms.Label
    Friend WithEvents uxlblTextoServidorSMTP As System.Windows.Forms.Label

End Class
