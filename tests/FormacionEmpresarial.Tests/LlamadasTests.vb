''' <summary>Registro de llamadas, desde su menú.</summary>
<TestFixture>
Public Class LlamadasTests
    Inherits PruebaPrograma

    <Test>
    Public Sub LlamadaNuevaSeNumeraYSeGuardaConTipoYEstado()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuLlamadas")
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of LlamadasModiForm))
        ' Choosing enrolment 1 in the pupil finder is what fills the call number. With no earlier
        ' calls for that enrolment it becomes "1".
        Ayuda.ElegirEnBuscador(ficha, "uxfndAlumno", "IdCursoAlumno", 1)
        Assert.That(CType(Ayuda.Buscar(ficha, "uxtxtNumero"), LabelText).Valor, [Is].EqualTo("1"))
        ' The type and status ids set here are read back by their names in the check below.
        CType(Ayuda.Buscar(ficha, "uxcmbTipoLlamada"), LabelCombo).Valor = 355
        CType(Ayuda.Buscar(ficha, "uxcmbEstadoLlamada"), LabelCombo).Valor = 353
        Ayuda.Guardar(ficha)
        ' Single fails the test if the save stored no call for enrolment 1 or more than one.
        Dim llamada As DataRow = Ayuda.Consulta("up_fe_Llamadas_Select", "@IdCursoAlumno", 1).Rows.Cast(Of DataRow)().Single()
        Assert.That({llamada("Numero"), llamada("TipoLlamada"), llamada("EstadoLlamada"), llamada("IdUsuario")}, [Is].EqualTo({1, "Saliente", "Pendiente", Declaraciones.GLOBAL_IdUsuario}))
        ' La lista enseña el documento del alumno de la matrícula.
        Dim fila As DataGridViewRow = Ayuda.Busca(lista).Rows.Cast(Of DataGridViewRow)().Single(Function(f) CInt(f.Cells("uxColumnIdCursoAlumno").Value) = 1)
        ' The document shown comes from the enrolment's pupil, not from the call row itself.
        Assert.That(fila.Cells("uxColumnDocumento").Value, [Is].EqualTo("00000000T"))
    End Sub

End Class
