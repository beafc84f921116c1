''' <summary>Alumnos (buscar, ver y modificar sus datos), desde su menú.</summary>
<TestFixture>
Public Class AlumnosTests
    Inherits PruebaPrograma

    <Test>
    Public Sub DatosDelAlumnoSeModificanSoloConNombre()
        Dim lista As Form = Ayuda.AbrirEnFila("uxMenuAlumnos", "IdAlumno", 1)
        ' The menu must open the student list form, and Modificar must open the student detail
        ' form.
        Assert.That(lista, [Is].InstanceOf(Of AlumnosForm))
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
        Assert.That(ficha, [Is].InstanceOf(Of AlumnosModiForm))
        Dim personales As PanelDatosPersonales = CType(Ayuda.Buscar(ficha, "uxpnlDatosPersonales"), PanelDatosPersonales)
        Assert.That(personales.TextBoxNombre.Text, [Is].EqualTo("Ana"))
        Dim adjuntos As LabelCombo = CType(Ayuda.Buscar(ficha, "uxcmbDocumentacion"), LabelCombo)
        ' The documentation combo must offer the student's attached DNI.
        Assert.That(adjuntos.ComboBox.Items.Cast(Of DataRowView)().Select(Function(f) f("Nombre")), Has.Member("DNI de Ana García"))
        ' The form is closed before another row is opened from the same list.
        ficha.Close()
        ' La lista y la ficha son el mismo alumno: Pedro se lee y lo guardado se ve en la lista.
        Ayuda.Seleccionar(lista, "IdAlumno", 2)
        ficha = Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
        personales = CType(Ayuda.Buscar(ficha, "uxpnlDatosPersonales"), PanelDatosPersonales)
        Assert.That(personales.TextBoxNombre.Text, [Is].EqualTo("Pedro"))
        CType(Ayuda.Buscar(ficha, "uxtxtEmail"), Control).Text = "pedro.nuevo@ejemplo.example"
        ' The email is changed and the name is cleared together, so the save below must be
        ' refused.
        personales.TextBoxNombre.Text = String.Empty
        Ayuda.Guardar(ficha)
        ' The stored email is still the old one, which shows that a save without a name writes
        ' nothing.
        Assert.That(Ayuda.Consulta("up_fx_Alumnos_Select", "@IdAlumno", 2).Rows(0)("Email"), [Is].EqualTo("pedro.sanchez@ejemplo.example"))
        ' The same form is reused; saving with a name writes the email change that was still
        ' pending.
        personales.TextBoxNombre.Text = "Pedro Luis"
        Ayuda.Guardar(ficha)
        Dim alumno As DataRow = Ayuda.Consulta("up_fx_Alumnos_Select", "@IdAlumno", 2).Rows(0)
        Assert.That(alumno("Email"), [Is].EqualTo("pedro.nuevo@ejemplo.example"))
        ' Fields that were not edited, such as the NIF, keep their values.
        Assert.That(alumno("NIF"), [Is].EqualTo("22222222J"))
        ' The list is searched again, and its row for IdAlumno 2 must show the saved name and
        ' email along with the document type.
        Dim fila As DataRowView = Ayuda.Busca(lista).Rows.Cast(Of DataGridViewRow)().Select(Function(f) CType(f.DataBoundItem, DataRowView)).Single(Function(f) CInt(f("IdAlumno")) = 2)
        Assert.That({fila("Nombre"), fila("Email"), fila("TipoDocumento")}, [Is].EqualTo({"Pedro Luis", "pedro.nuevo@ejemplo.example", "N.I.F."}))
    End Sub

End Class
