<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CursosDocentesTiposEncuestaAsociadoAModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

    'GalvaraForm overrides dispose to clean up the component list.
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
        Dim ToolTipRow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim ToolTipRow3 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxgbx = New System.Windows.Forms.GroupBox
        Me.uxtxtCurso = New Recursos.LabelText
        Me.uxcmbIdCursoDocente = New Recursos.LabelCombo
        Me.uxtxtApodo = New Recursos.LabelText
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
        Me.uxbtnGuardar.Location = New System.Drawing.Point(553, 304)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(619, 304)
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
        Me.uxgbx.Controls.Add(Me.uxtxtCurso)
        Me.uxgbx.Controls.Add(Me.uxcmbIdCursoDocente)
        Me.uxgbx.Controls.Add(Me.uxtxtApodo)
        Me.uxgbx.Location = New System.Drawing.Point(6, 6)
        Me.uxgbx.Name = "uxgbx"
        Me.uxgbx.Size = New System.Drawing.Size(673, 294)
        Me.uxgbx.TabIndex = 0
        Me.uxgbx.TabStop = False
        Me.uxgbx.Text = "Datos del docente"
        '
        'uxtxtCurso
        '
        Me.uxtxtCurso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtCurso.AutoGuardar = False
        Me.uxtxtCurso.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCurso.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCurso.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCurso.Enabled = False
        Me.uxtxtCurso.Estilo = Recursos.LabelBase.EstiloControl.InteliPlus
        Me.uxtxtCurso.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.PredeterminadoVertical
        Me.uxtxtCurso.Formato = Nothing
        Me.uxtxtCurso.Label.AutoSize = True
        Me.uxtxtCurso.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCurso.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtCurso.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCurso.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCurso.Label.Size = New System.Drawing.Size(34, 13)
        Me.uxtxtCurso.Label.TabIndex = 0
        Me.uxtxtCurso.Label.Text = "Curso"
        Me.uxtxtCurso.Location = New System.Drawing.Point(15, 76)
        Me.uxtxtCurso.MargenPanelControles = -50
        Me.uxtxtCurso.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCurso.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCurso.Multiline = True
        Me.uxtxtCurso.Name = "uxtxtCurso"
        Me.uxtxtCurso.NombreCampo = "Curso"
        Me.uxtxtCurso.NombreParametro = ""
        Me.uxtxtCurso.Size = New System.Drawing.Size(634, 69)
        Me.uxtxtCurso.TabIndex = 2
        Me.uxtxtCurso.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtCurso.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Cadena
        '
        'uxcmbIdCursoDocente
        '
        Me.uxcmbIdCursoDocente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbIdCursoDocente.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbIdCursoDocente.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbIdCursoDocente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbIdCursoDocente.Estilo = Recursos.LabelBase.EstiloControl.InteliPlus
        Me.uxcmbIdCursoDocente.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.PredeterminadoVertical
        Me.uxcmbIdCursoDocente.FormularioLink = Nothing
        Me.uxcmbIdCursoDocente.Label.AutoSize = True
        Me.uxcmbIdCursoDocente.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbIdCursoDocente.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbIdCursoDocente.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbIdCursoDocente.Label.Name = "uxlblEtiqueta"
        Me.uxcmbIdCursoDocente.Label.Size = New System.Drawing.Size(47, 13)
        Me.uxcmbIdCursoDocente.Label.TabIndex = 0
        Me.uxcmbIdCursoDocente.Label.Text = "Docente"
        Me.uxcmbIdCursoDocente.Location = New System.Drawing.Point(15, 28)
        Me.uxcmbIdCursoDocente.MargenPanelControles = -50
        Me.uxcmbIdCursoDocente.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbIdCursoDocente.MiembroMostrar = "NombreCompleto"
        Me.uxcmbIdCursoDocente.MiembroValor = "IdCursoDocente"
        Me.uxcmbIdCursoDocente.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbIdCursoDocente.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.OnTextChanged
        Me.uxcmbIdCursoDocente.Name = "uxcmbIdCursoDocente"
        Me.uxcmbIdCursoDocente.NombreCampo = "IdCursoDocente"
        Me.uxcmbIdCursoDocente.NombreParametro = "@IdCursoDocente"
        Me.uxcmbIdCursoDocente.ProcSelect = "up_fe_CursosDocentes_Select"
        Me.uxcmbIdCursoDocente.Size = New System.Drawing.Size(634, 24)
        Me.uxcmbIdCursoDocente.TabIndex = 1
        '
        'uxtxtApodo
        '
        Me.uxtxtApodo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtApodo.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtApodo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtApodo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtApodo.Estilo = Recursos.LabelBase.EstiloControl.InteliPlus
        Me.uxtxtApodo.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.PredeterminadoVertical
        Me.uxtxtApodo.Formato = Nothing
        Me.uxtxtApodo.Label.AutoSize = True
        Me.uxtxtApodo.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtApodo.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtApodo.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtApodo.Label.Name = "uxlblEtiqueta"
        Me.uxtxtApodo.Label.Size = New System.Drawing.Size(38, 13)
        Me.uxtxtApodo.Label.TabIndex = 0
        Me.uxtxtApodo.Label.Text = "Apodo"
        Me.uxtxtApodo.Location = New System.Drawing.Point(15, 52)
        Me.uxtxtApodo.MargenPanelControles = -50
        Me.uxtxtApodo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtApodo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtApodo.Name = "uxtxtApodo"
        Me.uxtxtApodo.NombreCampo = "Apodo"
        Me.uxtxtApodo.NombreParametro = "@Apodo"
        Me.uxtxtApodo.Size = New System.Drawing.Size(634, 24)
        Me.uxtxtApodo.TabIndex = 0
        Me.uxtxtApodo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtApodo.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Cadena
        '
        'uxErrorProvider
        '
        Me.uxErrorProvider.BlinkRate = 200
        Me.uxErrorProvider.ContainerControl = Me
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.DataTableTodo = Nothing
        Me.uxMenuGrid.Grid = Nothing
        Me.uxMenuGrid.ModificandoDataSource = False
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(186, 186)
        '
        'CursosDocentesTiposEncuestaAsociadoAModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonGuardar = Me.uxbtnGuardar
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(684, 362)
        Me.Controls.Add(Me.uxgbx)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InformacionInformes.CampoEmail = Nothing
        Me.InformacionInformes.CampoIdentificador = Nothing
        Me.InformacionInformes.FiltroComboSociedad = Nothing
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "CursosDocentesTiposEncuestaAsociadoAModiForm"
        Me.NombreId = "@IdCursoDocenteTipoEncuestaAsociadoA"
        Me.NombreIdRegistro = "IdCursoDocenteTipoEncuestaAsociadoA"
        Me.ProcDelete = ""
        Me.ProcInsert = "up_fe_CursosDocentes_TiposEncuestaAsociadoA_Insert"
        Me.ProcSelect = "up_fe_CursosDocentes_TiposEncuestaAsociadoA_Select"
        Me.ProcUpdate = "up_fe_CursosDocentes_TiposEncuestaAsociadoA_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Proveedor16"
        Me.Text = "Añadir / modificar docente asignado a la encuesta"
        ToolTipRow2.Control = Me.uxbtnGuardar
        ToolTipRow2.Texto = "Guarda los cambios realizados."
        ToolTipRow3.Control = Me.uxbtnSalir
        ToolTipRow3.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(ToolTipRow2)
        Me.ToolTipColeccion.Add(ToolTipRow3)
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
    Friend WithEvents uxtxtApodo As Recursos.LabelText
    Friend WithEvents uxtxtCurso As Recursos.LabelText
    Friend WithEvents uxcmbIdCursoDocente As Recursos.LabelCombo
End Class
