''' <summary>Convocatorias web y de Latam, desde sus menús.</summary>
<TestFixture>
Public Class ConvocatoriasTests
    Inherits PruebaPrograma

    ''' <summary>Nueva en una fecha, otra nueva en la misma fecha (rechazada) y la primera modificada sin cambiar de fecha.</summary>
    <TestCase("uxMenuConvocatorias", "IdConvocatoriaWeb", "up_fe_ConvocatoriasWeb_Select")>
    <TestCase("uxMenuConvocatoriasLatam", "IdConvocatoriaLatam", "up_fe_ConvocatoriasLatam_Select")>
    Public Sub ConvocatoriaSeGuardaYNoAdmiteOtraEnLaMismaFecha(menu As String, clave As String, procedimiento As String)
        Dim lista As Form = Ayuda.AbrirMenu(menu)
        Dim fecha As New Date(2026, 3, 2)
        Dim guardadas As New List(Of Boolean)
        For Each boton As String In {"uxToolStripButtonNuevo", "uxToolStripButtonNuevo", "uxToolStripButtonModificar"}
            If guardadas.Count = 2 Then ControlUX.SeleccionaRegistro(Ayuda.Busca(lista), "uxColumn" & clave, Ayuda.Consulta(procedimiento, "@Fecha", fecha).Rows(0)(clave))
            Dim ficha As Form = Ayuda.Pulsar(lista, boton)
            CType(Ayuda.Buscar(ficha, "uxpckFecha"), LabelDate).Valor = fecha
            Ayuda.Guardar(ficha)
            guardadas.Add(ficha.IsDisposed)
        Next
        Assert.That(guardadas, [Is].EqualTo({True, False, True}))
        Assert.That(Ayuda.Consulta(procedimiento, "@Fecha", fecha).Rows, Has.Count.EqualTo(1))
    End Sub

End Class
