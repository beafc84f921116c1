''' <summary>
''' Editor de seguridad (menú Inteco): permisos de un usuario o de un grupo sobre cada formulario
''' de la aplicación (SeguridadUnificada_Permiso: ver, nuevo, modificar y eliminar).
''' </summary>
Public Class EditorSeguridadForm
    Inherits GalvaraForm

#Region " Declaraciones "

    Private Shared ReadOnly Permisos As String() = {"Ver", "Nuevo", "Modificar", "Eliminar"}

    ''' <summary>
    ''' The user option starts checked, which is why the group combo starts disabled and the first
    ''' load reads the user's permissions.
    ''' </summary>
    Private ReadOnly uxrdbUsuario As New RadioButton With {.Name = "uxrdbUsuario", .Text = "Usuario", .Checked = True, .Bounds = New Rectangle(12, 10, 75, 21)}
    Private ReadOnly uxrdbGrupo As New RadioButton With {.Name = "uxrdbGrupo", .Text = "Grupo", .Bounds = New Rectangle(12, 38, 75, 21)}
    Private ReadOnly uxcmbUsuario As New ComboBox With {.Name = "uxcmbUsuario", .DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(90, 10), .Width = 250}
    Private ReadOnly uxcmbGrupo As New ComboBox With {.Name = "uxcmbGrupo", .DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(90, 38), .Width = 250, .Enabled = False}
    ''' <summary>
    ''' With AutoGenerateColumns off, only the columns built in New appear, even though myPermisos
    ''' also holds ids such as IdPermiso and IdFormulario.
    ''' </summary>
    Private ReadOnly uxgrdPermisos As New DataGridView With {.Name = "uxgrdPermisos", .Location = New Point(12, 70), .Size = New Size(536, 306), .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right,
        .AutoGenerateColumns = False, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .RowHeadersVisible = False}
    Private WithEvents uxbtnGuardar As New Button With {.Name = "uxbtnGuardar", .Text = "Guardar", .Location = New Point(392, 385), .Anchor = AnchorStyles.Bottom Or AnchorStyles.Right}
    Private WithEvents uxbtnSalir As New Button With {.Name = "uxbtnSalir", .Text = "Salir", .Location = New Point(473, 385), .Anchor = AnchorStyles.Bottom Or AnchorStyles.Right}

    ''' <summary>Permisos del titular elegido: una fila por formulario.</summary>
    Private myPermisos As DataTable

    ''' <summary>Formularios de la aplicación.</summary>
    Private myFormularios As DataTable

#End Region

    Public Sub New()
        Text = "Editor de seguridad"
        ClientSize = New Size(560, 420)
        ' The form name is read-only. Added rows take it from the Descripcion column of
        ' myFormularios.
        uxgrdPermisos.Columns.Add(New DataGridViewTextBoxColumn With {.Name = "uxColumnFormulario", .DataPropertyName = "Formulario", .HeaderText = "Formulario", .ReadOnly = True, .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill})
        For Each permiso As String In Permisos
            uxgrdPermisos.Columns.Add(New DataGridViewCheckBoxColumn With {.Name = "uxColumn" & permiso, .DataPropertyName = permiso, .HeaderText = permiso, .Width = 75})
        Next
        Controls.AddRange(New Control() {uxrdbUsuario, uxrdbGrupo, uxcmbUsuario, uxcmbGrupo, uxgrdPermisos, uxbtnGuardar, uxbtnSalir})
    End Sub

#Region " Eventos "

    ''' <summary>
    ''' The handlers are attached only after both combos and myFormularios are filled, so filling
    ''' the combos cannot run CargaPermisos before myFormularios exists. The explicit call at the
    ''' end then loads the first grid.
    ''' </summary>
    Private Sub EditorSeguridadForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try
            CargaCombo(uxcmbUsuario, "SeguridadUnificada_Identidad_Select", "Usuario", "IdIdentidad", "@IdAplicacion", GLOBAL_IdAplicacion)
            CargaCombo(uxcmbGrupo, "SeguridadUnificada_Grupo_Select", "Nombre", "IdGrupo", "@IdAplicacion", GLOBAL_IdAplicacion)
            myFormularios = [Select]("SeguridadUnificada_Formulario_Select", "@IdAplicacion", GLOBAL_IdAplicacion)
            ' Only the user option is hooked, because choosing either option changes its Checked
            ' value.
            AddHandler uxrdbUsuario.CheckedChanged, AddressOf CargaPermisos
            AddHandler uxcmbUsuario.SelectedIndexChanged, AddressOf CargaPermisos
            AddHandler uxcmbGrupo.SelectedIndexChanged, AddressOf CargaPermisos
            CargaPermisos(Me, EventArgs.Empty)
        Catch ex As Exception
            ' If any load fails, the error is logged and the form stays open with whatever was
            ' loaded.
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Guarda las filas cambiadas: Insert si el formulario aún no tenía permisos del titular, Update
    ''' si los tenía.
    ''' </summary>
    Private Sub uxbtnGuardar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles uxbtnGuardar.Click
        Try
            ' Nothing has been loaded yet, for example when no user or group could be selected.
            If myPermisos Is Nothing Then Exit Sub
            ' These two calls push a pending checkbox edit into its DataRow, so a box ticked just
            ' before clicking Guardar is saved too.
            uxgrdPermisos.EndEdit()
            BindingContext(myPermisos).EndCurrentEdit()
            If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Confirmación") <> MsgBoxResult.Yes Then Exit Sub

            ' CargaPermisos accepted every row, so only rows edited in the grid since the last
            ' load carry changes.
            Dim enlaces As New GestorEnlaces(myPermisos) With {.ProcedimientoInsert = "SeguridadUnificada_Permiso_Insert", .ProcedimientoUpdate = "SeguridadUnificada_Permiso_Update"}
            enlaces.Add("IdPermiso", "@IdPermiso", True)
            ' IdFormulario goes first, then the four permission names, each bound to the parameter
            ' with the same name.
            For Each columna As String In {"IdFormulario"}.Concat(Permisos)
                enlaces.Add(columna, "@" & columna)
            Next
            ' El permiso es del usuario o del grupo: el otro titular queda vacío.
            enlaces.ParametrosExtra.Add("@IdIdentidad", If(uxrdbUsuario.Checked, uxcmbUsuario.SelectedValue, DBNull.Value))
            enlaces.ParametrosExtra.Add("@IdGrupo", If(uxrdbUsuario.Checked, DBNull.Value, uxcmbGrupo.SelectedValue))
            enlaces.Actualiza()
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' The form closes without asking, so unsaved ticks are lost.
    ''' </summary>
    Private Sub uxbtnSalir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles uxbtnSalir.Click
        Close()
    End Sub

#End Region

#Region " Métodos "

    ''' <summary>
    ''' Permisos del usuario o grupo elegido, con una fila sin permisos por cada formulario de la
    ''' aplicación que aún no tiene.
    ''' </summary>
    Private Sub CargaPermisos(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' The enabled combos follow the option chosen, so only the active titular's combo can
            ' be changed.
            uxcmbUsuario.Enabled = uxrdbUsuario.Checked
            uxcmbGrupo.Enabled = Not uxrdbUsuario.Checked
            Dim titular As ComboBox = If(uxrdbUsuario.Checked, uxcmbUsuario, uxcmbGrupo)
            ' With no selection, the previous grid and myPermisos stay as they were.
            If titular.SelectedValue Is Nothing Then Exit Sub
            Dim leidos As DataTable = [Select]("SeguridadUnificada_Permiso_Select", If(uxrdbUsuario.Checked, "@IdIdentidad", "@IdGrupo"), titular.SelectedValue)
            ' Los permisos se marcan en casillas: columnas Boolean.
            myPermisos = leidos.Clone()
            For Each permiso As String In Permisos
                myPermisos.Columns(permiso).DataType = GetType(Boolean)
            Next
            For Each fila As DataRow In leidos.Rows
                ' ItemArray copies values by position, which works because the clone keeps the
                ' same column order.
                myPermisos.Rows.Add(fila.ItemArray)
            Next
            For Each formulario As DataRow In myFormularios.Rows
                ' Forms the titular already has a row for are skipped. For example, with rows for
                ' 3 of 10 forms, the grid shows 10 rows, 7 of them all False.
                If CompruebaValorRegistro(myPermisos, "IdFormulario", formulario("IdFormulario")) IsNot Nothing Then Continue For
                Dim fila As DataRow = myPermisos.NewRow()
                fila("IdFormulario") = formulario("IdFormulario")
                fila("Formulario") = formulario("Descripcion")
                For Each permiso As String In Permisos
                    fila(permiso) = False
                Next
                myPermisos.Rows.Add(fila)
            Next
            ' Every row, read or added, is marked unchanged, so the change tracking reflects only
            ' edits made in the grid.
            myPermisos.AcceptChanges()
            ' Rebinding replaces the previous titular's table in the grid.
            uxgrdPermisos.DataSource = myPermisos
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

#End Region

End Class
