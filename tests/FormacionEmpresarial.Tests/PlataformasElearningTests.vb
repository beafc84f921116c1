''' <summary>Plataformas e-learning y sus instancias, desde sus menús.</summary>
<TestFixture>
Public Class PlataformasElearningTests
    Inherits PruebaPrograma

    ''' <summary>Sin nombre no se guarda; con él se guarda con su empresa y se lista.</summary>
    <TestCase("uxMenuPePlataformasElearning", "up_PlataformasElearning_Select")>
    <TestCase("uxMenuPeInstanciasPlataformasElearning", "up_PlataformasElearningInstancias_Select")>
    Public Sub SeGuardaConSuEmpresaYExigeNombre(menu As String, procedimiento As String)
        ' Each case opens a different menu, and the procedure argument names the select for that
        ' entity.
        Dim lista As Form = Ayuda.AbrirMenu(menu)
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        ' Fields are keyed by their caption, found among the siblings of a known label's
        ' grandparent. ToDictionary throws if two fields share a caption.
        Dim campos As Dictionary(Of String, LabelBase) = Ayuda.Buscar(ficha, "uxlblEtiqueta").Parent.Parent.Controls.OfType(Of LabelBase)().ToDictionary(Function(c) c.Label.Text)
        ' The platform combo exists only on some of these forms, so it is set only when its
        ' caption is present.
        If campos.ContainsKey("Plataforma") Then CType(campos("Plataforma"), LabelCombo).Valor = 1
        CType(campos("Empresa"), LabelCombo).Valor = 2
        Ayuda.Guardar(ficha)
        ' With no name, the first save keeps the form open.
        Assert.That(ficha.IsDisposed, [Is].False)
        CType(campos("Nombre"), LabelText).Valor = "Moodle de prueba"
        Ayuda.Guardar(ficha)
        ' Company 2 is read back by name.
        Assert.That(Ayuda.Consulta(procedimiento, "@Nombre", "Moodle de prueba").Rows(0)("Empresa"), [Is].EqualTo("Empresa Agrupable S.A."))
        Ayuda.Espera(lista)
        Assert.That(CType(Ayuda.Miembro(lista, "GridPrincipal"), DataGridView).Rows.Cast(Of DataGridViewRow)().Any(Function(f) CStr(f.Cells("uxColumnNombre").Value) = "Moodle de prueba"))
    End Sub

End Class
