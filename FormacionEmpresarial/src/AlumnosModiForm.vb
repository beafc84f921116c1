' Edit form for a student record. CargarControles copies the first row of myDataTable into the
' personal-data, document and address panels. ValidarDatos requires a first name, a first surname
' and a document number. GuardarDatos then turns the control values back into named parameter
' bindings in the GestorEnlaces it receives. PostInicializacion places a documentation subform for
' the same Id inside a group box, and changes to the province combo are mirrored into a
' province-code text box.
Option Strict Off

Imports Recursos.Comun
Imports Recursos.Comun.Datos
Imports Recursos.Comun.ControlUX

Public Class AlumnosModiForm
    Inherits ControlUX.GalvaraFormModi20

    Public Overrides Function CargarDatos() As System.Data.DataTable
        Return New DataTable()
    End Function

    Public Overrides Sub CargarControles()
        Try
            ' If the table has no rows, Rows(0) throws here; the exception is logged and every
            ' control keeps its previous value.
            With myDataTable.Rows(0)

                PonerValor(.Item("nombre"), uxpnlDatosPersonales.TextBoxNombre)
                PonerValor(.Item("apellidos"), uxpnlDatosPersonales.TextBoxPrimerApellido)
                PonerValor(.Item("apellidos2"), uxpnlDatosPersonales.TextBoxSegundoApellido)
                PonerValor(.Item("fechanac"), uxpnlDatosPersonales.DateTimePickerFechaNacimiento)
                ' "V" maps to 0 and every other value, DBNull included, to 1, matching the V=0 / M=1
                ' rows of the sex combo's custom table.
                PonerValor(IIf(CStr(IsNull(.Item("sexo"), "")) = "V", 0, 1), uxpnlDatosPersonales.ComboBoxSexo)
                PonerValor(.Item("nuss"), uxpnlDatosPersonales.TextBoxNuss)

                PonerValor(.Item("tiponif"), uxpnlDocumento.ComboBoxTipoDocumento)
                PonerValor(.Item("NIF"), uxpnlDocumento.TextBoxDocumento)

                PonerValor(.Item("direccion"), uxpnlDireccion.TextBoxDireccion)
                PonerValor(.Item("poblacion"), uxpnlDireccion.TextBoxPoblacion)
                PonerValor(.Item("cp"), uxpnlDireccion.TextBoxCodigoPostal)
                PonerValor(.Item("IdPais"), uxpnlDireccion.ComboBoxPais)
                ' Province is matched by its display text rather than its value, because
                ' GuardarDatos stores ComboBoxProvincia.Text and not the selected value.
                PonerValor(.Item("Provincia"), uxpnlDireccion.ComboBoxProvincia, ModoSeleccionLista.Texto)

            End With

        Catch ex As Exception
            'Controlamos el error
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Public Overrides Sub PostInicializacion()
        ' IdAlumno is set before the subform is attached, so the subform has the student's Id from
        ' the moment it is placed in the group box.
        Dim visualizadorDocumentacion As New AlumnosDocumentacionModiForm()

        Try
            visualizadorDocumentacion.IdAlumno = Id
            AcoplarFormularioAControl(uxgrpVisualizadorDocumentacion, visualizadorDocumentacion)
        Catch ex As Exception
            'Controlamos el error
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' All three checks run even after one fails, so every missing field gets its error icon at
    ''' once. Any exception also makes the result False.
    ''' </summary>
    Public Overrides Function ValidarDatos() As Boolean
        Dim retorno As Boolean = True

        Try

            ' Text of only spaces fails this check, as the saved value is trimmed.
            If String.IsNullOrEmpty(uxpnlDatosPersonales.TextBoxNombre.Text.Trim()) Then
                uxErrorProvider.SetError(uxpnlDatosPersonales.TextBoxNombre, "Por favor, introduzca un nombre.")
                retorno = False
            Else
                uxErrorProvider.SetError(uxpnlDatosPersonales.TextBoxNombre, String.Empty)
            End If

            If String.IsNullOrEmpty(uxpnlDatosPersonales.TextBoxPrimerApellido.Text.Trim()) Then
                uxErrorProvider.SetError(uxpnlDatosPersonales.TextBoxPrimerApellido, "Por favor, introduzca el primer apellido.")
                retorno = False
            Else
                uxErrorProvider.SetError(uxpnlDatosPersonales.TextBoxPrimerApellido, String.Empty)
            End If

            If String.IsNullOrEmpty(uxpnlDocumento.TextBoxDocumento.Text) Then
                uxErrorProvider.SetError(uxpnlDocumento.TextBoxDocumento, "Por favor, introduzca el número del documento.")
                retorno = False
            Else
                uxErrorProvider.SetError(uxpnlDocumento.TextBoxDocumento, String.Empty)
            End If

        Catch ex As Exception
            retorno = False
            'Controlamos el error
            ControlErrores.Log(ex, Me)
        End Try

        Return retorno
    End Function

    ''' <summary>
    ''' Nothing here catches exceptions, so a failure such as an unconvertible sex value reaches the
    ''' caller.
    ''' </summary>
    Public Overrides Sub GuardarDatos(ByRef enlaces As GestorEnlaces)

        enlaces.Add("Nombre", "@Nombre").Valor = uxpnlDatosPersonales.TextBoxNombre.Text.Trim()
        enlaces.Add("Apellidos", "@Apellidos").Valor = uxpnlDatosPersonales.TextBoxPrimerApellido.Text.Trim()
        enlaces.Add("Apellidos2", "@Apellidos2").Valor = uxpnlDatosPersonales.TextBoxSegundoApellido.Text.Trim()
        enlaces.Add("FechaNac", "@FechaNac").Valor = uxpnlDatosPersonales.DateTimePickerFechaNacimiento.Value
        ' This reverses the load mapping: value 0 saves "V" and any other integer saves "M". With
        ' Option Strict Off, CInt(Nothing) gives 0, so a combo with no selection also saves "V".
        enlaces.Add("Sexo", "@Sexo").Valor = IIf(CInt(uxpnlDatosPersonales.ComboBoxSexo.SelectedValue) = 0, "V", "M")
        enlaces.Add("Nuss", "@Nuss").Valor = uxpnlDatosPersonales.TextBoxNuss.Text.Trim()
        enlaces.Add("TipoNif", "@TipoNif").Valor = uxpnlDocumento.ComboBoxTipoDocumento.SelectedValue
        enlaces.Add("NIF", "@NIF").Valor = uxpnlDocumento.TextBoxDocumento.Text
        enlaces.Add("Direccion", "@Direccion").Valor = uxpnlDireccion.TextBoxDireccion.Text.Trim()
        enlaces.Add("Poblacion", "@Poblacion").Valor = uxpnlDireccion.TextBoxPoblacion.Text.Trim()
        enlaces.Add("CP", "@CP").Valor = uxpnlDireccion.TextBoxCodigoPostal.Text.Trim()
        enlaces.Add("IdPais", "@IdPais").Valor = uxpnlDireccion.ComboBoxPais.SelectedValue()
        enlaces.Add("Provincia", "@Provincia").Valor = uxpnlDireccion.ComboBoxProvincia.Text
    End Sub

    Public Overrides Sub GuardarOtrosDatos()
    End Sub

    Private Sub uxpnlDireccion_SelectedIndexChangedProvincia(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlDireccion.SelectedIndexChangedProvincia
        Try
            uxtxtCodigoProvincia.Valor = CStr(uxpnlDireccion.ComboBoxProvincia.SelectedValue)
        Catch ex As Exception
            'Controlamos el error
            ControlErrores.Log(ex, Me)
        End Try
    End Sub
End Class
