''' <summary>Tipos de documentación requerida, desde su menú.</summary>
<TestFixture>
Public Class DocumentacionTests
    Inherits PruebaPrograma

    <Test>
    Public Sub DocumentacionNuevaSeGuardaConSusModalidadesYSeLista()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuDocumentacion")
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        CType(Ayuda.Buscar(ficha, "uxtxtNombre"), LabelText).Valor = "Justificante de asistencia"
        ' The type is set through the LabelCombo's Valor, with the value 344.
        CType(Ayuda.Buscar(ficha, "uxcmbTipo"), LabelCombo).Valor = 344
        Dim modalidades As PanelAsignacion = CType(Ayuda.Buscar(ficha, "uxPanelAsignacionModalidades"), PanelAsignacion)
        ' The modality with IdTipoModalidad 8 is selected in the available grid, and Asignar then
        ' moves it to the assigned side.
        ControlUX.SeleccionaRegistro(modalidades.GridDisponibles, "uxColumnIdTipoModalidadD", 8)
        CType(Ayuda.Miembro(modalidades, "uxbtnAsignar"), Button).PerformClick()
        Ayuda.Guardar(ficha)
        Dim id As Object = Ayuda.Consulta("up_fe_Documentacion_Select", "@Nombre", "Justificante de asistencia").Rows(0)("IdDocumentacion")
        ' The saved document type must carry exactly modality 8.
        Assert.That(Ayuda.Consulta("up_fe_Documentacion_TiposModalidades_Select", "@IdDocumentacion", id).Rows.Cast(Of DataRow)().Select(Function(f) f("IdTipoModalidad")), [Is].EqualTo({8}))
        ' The new name also appears in the list after the save.
        Assert.That(Ayuda.Busca(lista).Rows.Cast(Of DataGridViewRow)().Any(Function(f) CStr(f.Cells("uxColumnNombre").Value) = "Justificante de asistencia"))
    End Sub

End Class
