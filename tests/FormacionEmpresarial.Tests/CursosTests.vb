''' <summary>Cursos, desde su menú.</summary>
<TestFixture>
Public Class CursosTests
    Inherits PruebaPrograma

    ''' <summary>Curso LATAM nuevo (el que se crea desde la lista) con la acción LA003 y sus fechas, tecleadas.</summary>
    Private Shared Function FichaNueva(lista As Form, inicio As Date, fin As Date) As Form
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        ' The rest of this helper looks controls up by CursosModiForm's names, so it stops here if
        ' New opened any other form.
        Assert.That(ficha, [Is].InstanceOf(Of CursosModiForm))
        Dim accion As ComboBox = CType(Ayuda.Buscar(ficha, "uxcmbAccionFormativa"), ComboBox)
        accion.SelectedValue = 3
        ' The form's AsignarConfiguracionPorDefecto handler is called by name, with the action
        ' combo as sender. This puts the action's defaults in place before the next lines choose
        ' the state and the bonificación.
        Ayuda.Llamar(ficha, "AsignarConfiguracionPorDefecto", accion, EventArgs.Empty)
        CType(Ayuda.Buscar(ficha, "uxcmbEstado"), ComboBox).SelectedValue = 364
        CType(Ayuda.Buscar(ficha, "uxcmbBonificacion"), ComboBox).SelectedValue = 328
        ' The introduction date and the start date both take inicio, and only the end date takes
        ' fin.
        For Each fecha As KeyValuePair(Of String, Date) In {New KeyValuePair(Of String, Date)("uxpckFechaIntroduccionCalendario", inicio), New KeyValuePair(Of String, Date)("uxpckFechaInicio", inicio), New KeyValuePair(Of String, Date)("uxpckFechaFin", fin)}
            ' Each picker is ticked before its date is typed, so that it holds a value instead of
            ' being left unchecked.
            CType(Ayuda.Buscar(ficha, fecha.Key), DateTimePicker).Checked = True
            Ayuda.TecleaFecha(CType(Ayuda.Buscar(ficha, fecha.Key), DateTimePicker), fecha.Value)
        Next
        Return ficha
    End Function

    ''' <summary>Ficha del curso elegido (la de inspecciones se abre dentro de ella).</summary>
    Friend Shared Function Modifica(lista As Form) As CursosModiForm
        Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
        ' The Modificar click's result is not used. The form is instead taken as the last
        ' CursosModiForm in Application.OpenForms, which is the newest of that type still open.
        Return Application.OpenForms.OfType(Of CursosModiForm)().Last()
    End Function

    <Test>
    Public Sub CursoNuevoSeGuardaSeModificaYSeElimina()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuCursos")
        ' Un curso de un día: las fechas tecleadas se guardan sin la hora en que se abrió la ficha.
        Dim ficha As Form = FichaNueva(lista, New Date(2026, 3, 2), New Date(2026, 3, 2))
        Ayuda.Guardar(ficha)
        ' The form is disposed only when the save passed validation, so an open form here would
        ' mean the save was rejected.
        Assert.That(ficha.IsDisposed, [Is].True)
        ' Single() fails if more than one course exists for action 3. So this test expects its own
        ' new course to be the only one.
        Dim curso As DataRow = Ayuda.Consulta("up_fe_Cursos_Select", "@IdAccionFormativa", 3).Rows.Cast(Of DataRow)().Single()
        ' Besides the two typed dates, this checks the values the save fills in itself:
        ' IdTipoProducto 233, the first code "001" and Ano equal to the start's year.
        Assert.That({curso("IdTipoProducto"), curso("FechaInicio"), curso("FechaFin"), curso("Codigo"), curso("Ano")}, [Is].EqualTo({233, New Date(2026, 3, 2), New Date(2026, 3, 2), CObj("001"), 2026}))
        Dim grid As DataGridView = CType(Ayuda.Miembro(lista, "uxgrd"), DataGridView)
        ' SeleccionaRegistro returns whether the row was found. Asserting it makes sure Modificar
        ' opens the new course and not whatever row was current.
        Assert.That(ControlUX.SeleccionaRegistro(grid, "uxColumnIdCurso", CInt(curso("IdCurso"))))
        ficha = Modifica(lista)
        ' The edit form loads the saved action back into its combo.
        Assert.That(CType(Ayuda.Buscar(ficha, "uxcmbAccionFormativa"), ComboBox).SelectedValue, [Is].EqualTo(3))
        CType(Ayuda.Buscar(ficha, "uxtxtObservaciones"), TextBox).Text = "Grupo de tarde"
        Ayuda.Guardar(ficha)
        ' The course is read again by IdCurso, so the new observation is checked in the database
        ' and not only in the form.
        Assert.That(Ayuda.Consulta("up_fe_Cursos_Select", "@IdCurso", curso("IdCurso")).Rows(0)("Observaciones"), [Is].EqualTo("Grupo de tarde"))

        ' Eliminar asks for confirmation. Contestar answers it with Yes, so the click runs to the
        ' end.
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(lista, "uxToolStripButtonEliminar"))
        Assert.That(Ayuda.Consulta("up_fe_Cursos_Select", "@IdCurso", curso("IdCurso")).Rows, [Is].Empty)
        ' The deleted course must also be gone from the list's grid, matched by the IdCurso cell.
        Assert.That(grid.Rows.Cast(Of DataGridViewRow)().Any(Function(f) CInt(f.Cells("uxColumnIdCurso").Value) = CInt(curso("IdCurso"))), [Is].False)
    End Sub

    <Test>
    Public Sub FinAnteriorAlInicioSeRechaza()
        ' The end date is typed earlier than the start date.
        Dim ficha As Form = FichaNueva(Ayuda.AbrirMenu("uxMenuCursos"), New Date(2026, 3, 20), New Date(2026, 3, 2))
        Ayuda.Guardar(ficha)
        ' A rejected save leaves the form open.
        Assert.That(ficha.IsDisposed, [Is].False)
        ' The validation message is attached to the Save button, not to a date picker, so that is
        ' where GetError is read.
        Assert.That(CType(Ayuda.Miembro(ficha, "uxErrorProvider"), ErrorProvider).GetError(Ayuda.Buscar(ficha, "uxbtnGuardar")), [Is].EqualTo("La fecha de fin no puede ser anterior a la de inicio."))
    End Sub

    ''' <summary>La pestaña Plataforma lista los cursos del campus de la acción (servicio de la plataforma) y guarda el elegido.</summary>
    <Test>
    Public Sub PlataformaListaLosCursosDelCampusYGuardaElElegido()
        Dim ficha As Form = FichaNueva(Ayuda.AbrirMenu("uxMenuCursos"), New Date(2026, 3, 2), New Date(2026, 3, 27))
        Dim pestanas As TabControl = CType(Ayuda.Buscar(ficha, "uxTab"), TabControl)
        pestanas.SelectedTab = CType(Ayuda.Buscar(ficha, "uxTabPagePlataforma"), TabPage)
        ' Procesa lets the pending interface work from the tab change run before the campus combo
        ' is read.
        Ayuda.Procesa()
        Dim plataforma As Control = Ayuda.Buscar(ficha, "uxCursosPlataformaSelf")
        Dim cursos As ComboBox = CType(Ayuda.Buscar(plataforma, "uxcmbCursosPlataforma"), LabelCombo).ComboBox
        ' Two campus courses are listed, each shown as its code and name.
        Assert.That(cursos.Items.Cast(Of DataRowView)().Select(Function(f) f("NombreCursoCompleto")), [Is].EqualTo({"1101 - Ofimática básica", "1102 - Prevención de riesgos laborales"}))
        ' Index 1 chooses the second course.
        cursos.SelectedIndex = 1
        CType(Ayuda.Buscar(plataforma, "uxbtnAnadirCursoPlataforma"), Button).PerformClick()
        pestanas.SelectedTab = CType(Ayuda.Buscar(ficha, "uxTabPageDatos"), TabPage)
        Ayuda.Guardar(ficha)
        ' Last() is used instead of Single(), so other courses of action 3 don't break the lookup.
        ' The new one is expected to be the last row.
        Dim curso As Object = Ayuda.Consulta("up_fe_Cursos_Select", "@IdAccionFormativa", 3).Rows.Cast(Of DataRow)().Last()("IdCurso")
        ' The stored platform name has no code prefix, unlike the text shown in the combo.
        Assert.That(Ayuda.Consulta("up_fe_Cursos_CursosPlataforma_Select", "IdCurso", curso).Rows.Cast(Of DataRow)().Select(Function(f) f("NombreCursoPlataforma")), [Is].EqualTo({"Prevención de riesgos laborales"}))
    End Sub

End Class
