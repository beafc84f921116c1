''' <summary>Trabajo 76: alertas, desde su menú.</summary>
<TestFixture>
Public Class AlertasTests
    Inherits PruebaPrograma

    <Test>
    Public Sub AlertaResueltaGuardaMedioPersonalYEstado()
        Dim lista As Form = Ayuda.AbrirEnFila("uxMenuAlertas", "IdAlerta", 1)
        Assert.That(CType(Ayuda.Elemento(lista, "uxToolStripButtonNuevo"), ToolStripItem).Owner, [Is].Null)
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
        Assert.That(ficha, [Is].InstanceOf(Of AlertasModiForm))
        CType(Ayuda.Buscar(ficha, "uxchkResuelta"), CheckBox).Checked = True
        Ayuda.Guardar(ficha)
        Dim alerta As DataRow = Ayuda.Consulta("up_fe_Alertas_Select", "@IdAlerta", 1).Rows(0)
        Assert.That({alerta("ResueltaTexto"), alerta("IdTipoEstado"), alerta("TipoMedio"), alerta("IdPersonal"), alerta("IdCurso")},
                    [Is].EqualTo({"Sí", CInt(RecursosFE.ComunFE.Datos.EstadoAlerta.Solucionada), "Llamada telefónica", Declaraciones.GLOBAL_IdUsuario, 1}))
        Assert.That(alerta("FechaResolucion"), [Is].Not.EqualTo(DBNull.Value))
    End Sub

    ''' <summary>Una alerta nueva queda ligada al curso, alumno o docente cuyas alertas se abrieron y se ve en su lista.</summary>
    <TestCase("uxMenuCursos", "IdCurso", 1, RecursosFE.ComunFE.Datos.TiposRelacion.cursos)>
    <TestCase("uxMenuAlumnosCursos", "IdCursoAlumno", 2, RecursosFE.ComunFE.Datos.TiposRelacion.AlumnoPlataforma)>
    <TestCase("uxMenuDocentesCursos", "IdCursoDocente", 1, RecursosFE.ComunFE.Datos.TiposRelacion.Docentes_cursos)>
    Public Sub AlertaNuevaQuedaLigadaASuLista(menu As String, columna As String, id As Integer, relacion As RecursosFE.ComunFE.Datos.TiposRelacion)
        Dim lista As Form = Ayuda.Pulsar(Ayuda.AbrirEnFila(menu, columna, id), "uxToolStripButtonVerAlertas")
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        CType(Ayuda.Buscar(ficha, "uxcmbTipoAlerta"), LabelCombo).ComboBox.SelectedIndex = 0
        CType(Ayuda.Buscar(ficha, "uxtxtDescripcion"), LabelText).Valor = "Alerta de " & columna
        Ayuda.Guardar(ficha)
        Dim alerta As DataRow = Ayuda.Consulta("up_fe_Alertas_Select", "@" & columna, id).Rows.Cast(Of DataRow)().Single(Function(f) f("Descripcion").Equals("Alerta de " & columna))
        Assert.That({alerta("IdTipoRelacion"), alerta(columna)}, [Is].EqualTo({CInt(relacion), id}))
        Ayuda.Espera(lista)
        Assert.That(CType(Ayuda.Miembro(lista, "GridPrincipal"), DataGridView).Rows.Cast(Of DataGridViewRow)().Select(Function(f) f.Cells("ucColumnDescripcion").Value), Has.Member("Alerta de " & columna))
    End Sub

End Class
