''' <summary>Trabajo 64: alumnos (buscar, ver y modificar sus datos), desde su menú.</summary>
<TestFixture>
Public Class AlumnosTests
    Inherits PruebaPrograma

    <Test>
    Public Sub DatosDelAlumnoSeModificanSoloConNombre()
        Dim lista As Form = Ayuda.AbrirEnFila("uxMenuAlumnos", "IdAlumno", 1)
        Assert.That(lista, [Is].InstanceOf(Of AlumnosForm))
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
        Assert.That(ficha, [Is].InstanceOf(Of AlumnosModiForm))
        Dim personales As PanelDatosPersonales = CType(Ayuda.Buscar(ficha, "uxpnlDatosPersonales"), PanelDatosPersonales)
        Assert.That(personales.TextBoxNombre.Text, [Is].EqualTo("Ana"))
        Dim adjuntos As LabelCombo = CType(Ayuda.Buscar(ficha, "uxcmbDocumentacion"), LabelCombo)
        Assert.That(adjuntos.ComboBox.Items.Cast(Of DataRowView)().Select(Function(f) f("Nombre")), Has.Member("DNI de Ana García"))
        CType(Ayuda.Buscar(ficha, "uxtxtEmail"), Control).Text = "ana.nueva@ejemplo.example"
        personales.TextBoxNombre.Text = String.Empty
        Ayuda.Guardar(ficha)
        Assert.That(Ayuda.Consulta("up_fx_Alumnos_Select", "@IdAlumno", 1).Rows(0)("Email"), [Is].EqualTo("ana.garcia@ejemplo.example"))
        personales.TextBoxNombre.Text = "Ana María"
        Ayuda.Guardar(ficha)
        Dim alumno As DataRow = Ayuda.Consulta("up_fx_Alumnos_Select", "@IdAlumno", 1).Rows(0)
        Assert.That(alumno("Email"), [Is].EqualTo("ana.nueva@ejemplo.example"))
        Assert.That(alumno("Nombre"), [Is].EqualTo("Ana María"))
        Assert.That(alumno("NIF"), [Is].EqualTo("00000000T"))
    End Sub

End Class
