''' <summary>Editor de seguridad (menú Inteco), permisos por usuario, grupo y formulario.</summary>
<TestFixture>
Public Class SeguridadTests
    Inherits PruebaPrograma

    ''' <summary>
    ''' Fails at once if the menu opens any form other than the security editor, so tests never edit
    ''' the wrong form.
    ''' </summary>
    Private Function AbreEditor() As Form
        Dim editor As Form = Ayuda.AbrirMenu("uxMenuEditorSeguridad")
        Assert.That(editor, [Is].InstanceOf(Of EditorSeguridadForm))
        Return editor
    End Function

    ''' <summary>Marca o desmarca en la rejilla el permiso del formulario.</summary>
    Private Sub Marca(editor As Form, formulario As String, permiso As String, valor As Boolean)
        ' The row is found by the form name in uxColumnFormulario; Single fails when no row or
        ' several rows match.
        Dim rejilla As DataGridView = CType(Ayuda.Buscar(editor, "uxgrdPermisos"), DataGridView)
        Dim fila As DataGridViewRow = rejilla.Rows.Cast(Of DataGridViewRow)().Single(Function(f) CStr(f.Cells("uxColumnFormulario").Value) = formulario)
        ' The cell is made current before its value is set, as it would be when a user clicks it.
        rejilla.CurrentCell = fila.Cells("uxColumn" & permiso)
        fila.Cells("uxColumn" & permiso).Value = valor
    End Sub

    Private Function Permisos(parametro As String, titular As Integer) As List(Of String)
        ' Each row becomes "Formulario|IdIdentidad|IdGrupo|Ver|Nuevo|Modificar|Eliminar". A DBNull
        ' id joins as an empty field, so a user permission reads like "Delegaciones|1||1|0|0|0".
        Return Ayuda.Consulta("SeguridadUnificada_Permiso_Select", parametro, titular).Rows.Cast(Of DataRow)().
            Select(Function(f) String.Join("|", f("Formulario"), f("IdIdentidad"), f("IdGrupo"), f("Ver"), f("Nuevo"), f("Modificar"), f("Eliminar"))).ToList()
    End Function

    <Test>
    Public Sub PermisosDelUsuarioSeAnadenYCambianPorFormulario()
        Dim editor As Form = AbreEditor()
        Assert.That(CType(Ayuda.Buscar(editor, "uxcmbUsuario"), ComboBox).Text, [Is].EqualTo("control"))
        ' The demo user's grid starts with five forms.
        Assert.That(CType(Ayuda.Buscar(editor, "uxgrdPermisos"), DataGridView).Rows.Count, [Is].EqualTo(5))
        Marca(editor, "Delegaciones", "Ver", True)
        Marca(editor, "Editor de seguridad", "Eliminar", False)
        Ayuda.Guardar(editor)
        ' EquivalentTo ignores order. After saving, the user has exactly these two rows: one newly
        ' added and one changed.
        Assert.That(Permisos("@IdIdentidad", 1), [Is].EquivalentTo({"Editor de seguridad|1||1|1|1|0", "Delegaciones|1||1|0|0|0"}))
        ' Permission 1 is read back by its own id to confirm that Eliminar was stored as 0.
        Assert.That(Ayuda.Consulta("SeguridadUnificada_Permiso_Select", "@IdPermiso", 1).Rows(0)("Eliminar"), [Is].EqualTo(0))
        ' Reopening the editor reloads from the database, so a checked Ver proves the save.
        Dim otraVez As Form = AbreEditor()
        Dim fila As DataGridViewRow = CType(Ayuda.Buscar(otraVez, "uxgrdPermisos"), DataGridView).Rows.Cast(Of DataGridViewRow)().Single(Function(f) CStr(f.Cells("uxColumnFormulario").Value) = "Delegaciones")
        Assert.That(fila.Cells("uxColumnVer").Value, [Is].True)
    End Sub

    <Test>
    Public Sub PermisosDelGrupoNoTocanLosDelUsuario()
        Dim editor As Form = AbreEditor()
        ' Snapshot of the user's rows, taken before any group edit.
        Dim usuario As List(Of String) = Permisos("@IdIdentidad", 1)
        CType(Ayuda.Buscar(editor, "uxrdbGrupo"), RadioButton).Checked = True
        CType(Ayuda.Buscar(editor, "uxcmbGrupo"), ComboBox).SelectedValue = 2
        Marca(editor, "Tipos", "Nuevo", True)
        Ayuda.Guardar(editor)
        ' Group 2 gets a single row with no identity and only Nuevo set.
        Assert.That(Permisos("@IdGrupo", 2), Has.Count.EqualTo(1).And.One.Matches(Of String)(Function(p) p = "Tipos||2|0|1|0|0"))
        ' EqualTo also checks order, so the user's rows must be identical to the snapshot.
        Assert.That(Permisos("@IdIdentidad", 1), [Is].EqualTo(usuario))
    End Sub

End Class
