<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CursosPlataformaSelf
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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
        Me.uxgrd = New System.Windows.Forms.DataGridView
        Me.uxbtnAnadirCursoPlataforma = New System.Windows.Forms.Button
        Me.uxbtnEliminarCursoPlataforma = New System.Windows.Forms.Button
        Me.uxcmbCursosPlataforma = New Recursos.LabelCombo
        Me.uxfndFiltroCursosPlataforma = New Recursos.LabelBuscar
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxgrd
        '
        Me.uxgrd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrd.Location = New System.Drawing.Point(3, 50)
        Me.uxgrd.Name = "uxgrd"
        Me.uxgrd.Size = New System.Drawing.Size(289, 97)
        Me.uxgrd.TabIndex = 2
        '
        'uxbtnAnadirCursoPlataforma
        '
        Me.uxbtnAnadirCursoPlataforma.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnAnadirCursoPlataforma.Location = New System.Drawing.Point(297, 50)
        Me.uxbtnAnadirCursoPlataforma.Name = "uxbtnAnadirCursoPlataforma"
        Me.uxbtnAnadirCursoPlataforma.Size = New System.Drawing.Size(40, 40)
        Me.uxbtnAnadirCursoPlataforma.TabIndex = 3
        Me.uxbtnAnadirCursoPlataforma.Tag = "Anadir"
        Me.uxbtnAnadirCursoPlataforma.UseVisualStyleBackColor = True
        '
        'uxbtnEliminarCursoPlataforma
        '
        Me.uxbtnEliminarCursoPlataforma.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnEliminarCursoPlataforma.Location = New System.Drawing.Point(297, 96)
        Me.uxbtnEliminarCursoPlataforma.Name = "uxbtnEliminarCursoPlataforma"
        Me.uxbtnEliminarCursoPlataforma.Size = New System.Drawing.Size(40, 40)
        Me.uxbtnEliminarCursoPlataforma.TabIndex = 4
        Me.uxbtnEliminarCursoPlataforma.Tag = "CheckNo"
        Me.uxbtnEliminarCursoPlataforma.UseVisualStyleBackColor = True
        '
        'uxcmbCursosPlataforma
        '
        Me.uxcmbCursosPlataforma.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbCursosPlataforma.AutoCubrir = False
        Me.uxcmbCursosPlataforma.AutoGuardar = False
        Me.uxcmbCursosPlataforma.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbCursosPlataforma.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbCursosPlataforma.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbCursosPlataforma.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxcmbCursosPlataforma.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Izquierda
        Me.uxcmbCursosPlataforma.IgnorarMantenerDatos = True
        Me.uxcmbCursosPlataforma.Label.AutoSize = True
        Me.uxcmbCursosPlataforma.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbCursosPlataforma.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbCursosPlataforma.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbCursosPlataforma.Label.Name = "uxlblEtiqueta"
        Me.uxcmbCursosPlataforma.Label.Size = New System.Drawing.Size(73, 13)
        Me.uxcmbCursosPlataforma.Label.TabIndex = 0
        Me.uxcmbCursosPlataforma.Label.Text = "Ids plataforma"
        Me.uxcmbCursosPlataforma.Location = New System.Drawing.Point(3, 26)
        Me.uxcmbCursosPlataforma.MargenPanelControles = -30
        Me.uxcmbCursosPlataforma.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbCursosPlataforma.MiembroMostrar = "CourseName"
        Me.uxcmbCursosPlataforma.MiembroValor = "CourseId"
        Me.uxcmbCursosPlataforma.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbCursosPlataforma.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.ObtenerNodoVivo
        Me.uxcmbCursosPlataforma.Name = "uxcmbCursosPlataforma"
        Me.uxcmbCursosPlataforma.NombreCampo = Nothing
        Me.uxcmbCursosPlataforma.NombreParametro = Nothing
        Me.uxcmbCursosPlataforma.ProcSelect = Nothing
        Me.uxcmbCursosPlataforma.Size = New System.Drawing.Size(289, 24)
        Me.uxcmbCursosPlataforma.TabIndex = 1
        '
        'uxfndFiltroCursosPlataforma
        '
        Me.uxfndFiltroCursosPlataforma.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndFiltroCursosPlataforma.AutoCubrir = False
        Me.uxfndFiltroCursosPlataforma.AutoGuardar = False
        Me.uxfndFiltroCursosPlataforma.BackColor = System.Drawing.Color.Transparent
        Me.uxfndFiltroCursosPlataforma.Buscador = True
        Me.uxfndFiltroCursosPlataforma.Caracteres = 0
        Me.uxfndFiltroCursosPlataforma.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.Automatico
        Me.uxfndFiltroCursosPlataforma.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndFiltroCursosPlataforma.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndFiltroCursosPlataforma.ControlEnlazado = Nothing
        Me.uxfndFiltroCursosPlataforma.DataTable = Nothing
        Me.uxfndFiltroCursosPlataforma.EscrituraLibre = True
        Me.uxfndFiltroCursosPlataforma.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxfndFiltroCursosPlataforma.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Izquierda
        Me.uxfndFiltroCursosPlataforma.Label.AutoSize = True
        Me.uxfndFiltroCursosPlataforma.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndFiltroCursosPlataforma.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxfndFiltroCursosPlataforma.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndFiltroCursosPlataforma.Label.Name = "uxlblEtiqueta"
        Me.uxfndFiltroCursosPlataforma.Label.Size = New System.Drawing.Size(63, 13)
        Me.uxfndFiltroCursosPlataforma.Label.TabIndex = 0
        Me.uxfndFiltroCursosPlataforma.Label.Text = "Filtro cursos"
        Me.uxfndFiltroCursosPlataforma.Location = New System.Drawing.Point(3, 3)
        Me.uxfndFiltroCursosPlataforma.MargenPanelControles = -30
        Me.uxfndFiltroCursosPlataforma.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndFiltroCursosPlataforma.MiembroMostrar = Nothing
        Me.uxfndFiltroCursosPlataforma.MiembroValor = Nothing
        Me.uxfndFiltroCursosPlataforma.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndFiltroCursosPlataforma.Name = "uxfndFiltroCursosPlataforma"
        Me.uxfndFiltroCursosPlataforma.NombreCampo = Nothing
        Me.uxfndFiltroCursosPlataforma.NombreCampoMostrar = Nothing
        Me.uxfndFiltroCursosPlataforma.NombreParametro = Nothing
        Me.uxfndFiltroCursosPlataforma.NombreParametroFiltrado = Nothing
        Me.uxfndFiltroCursosPlataforma.ProcSelect = Nothing
        Me.uxfndFiltroCursosPlataforma.Size = New System.Drawing.Size(289, 24)
        Me.uxfndFiltroCursosPlataforma.TabIndex = 0
        Me.uxfndFiltroCursosPlataforma.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndFiltroCursosPlataforma.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Numerico
        '
        'CursosPlataformaSelf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.uxfndFiltroCursosPlataforma)
        Me.Controls.Add(Me.uxcmbCursosPlataforma)
        Me.Controls.Add(Me.uxbtnEliminarCursoPlataforma)
        Me.Controls.Add(Me.uxbtnAnadirCursoPlataforma)
        Me.Controls.Add(Me.uxgrd)
        Me.MinimumSize = New System.Drawing.Size(340, 150)
        Me.Name = "CursosPlataformaSelf"
        Me.Size = New System.Drawing.Size(340, 150)
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxgrd As System.Windows.Forms.DataGridView
    Friend WithEvents uxbtnAnadirCursoPlataforma As System.Windows.Forms.Button
    Friend WithEvents uxbtnEliminarCursoPlataforma As System.Windows.Forms.Button
    Friend WithEvents uxcmbCursosPlataforma As Recursos.LabelCombo
    Friend WithEvents uxfndFiltroCursosPlataforma As Recursos.LabelBuscar

End Class
