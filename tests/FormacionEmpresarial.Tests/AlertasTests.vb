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

End Class
