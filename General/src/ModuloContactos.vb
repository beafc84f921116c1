Imports Recursos.Comun.ControlUX

''' <summary>
''' Barra de contactos que se añade a una ventana de búsqueda: abre los contactos de los registros
''' seleccionados y, si se muestran los botones de contacto, escribe un correo a su columna Email.
''' </summary>
Public Class ModuloContactos

    Private ReadOnly myForm As GalvaraFormBusqueda20
    Private ReadOnly iIdCampoEspecificoContactos, iIdCampoEspecificoTipoContacto, iIdTipoPropietario As Integer

    ''' <summary>Muestra los botones para contactar con los registros seleccionados.</summary>
    Public Property MostrarBotonesContacto As Boolean = True

    Public Sub New(ByVal form As GalvaraFormBusqueda20, ByVal idCampoEspecificoContactos As Integer, ByVal idCampoEspecificoTipoContacto As Integer, ByVal idTipoPropietario As Integer)
        myForm = form
        iIdCampoEspecificoContactos = idCampoEspecificoContactos
        iIdCampoEspecificoTipoContacto = idCampoEspecificoTipoContacto
        iIdTipoPropietario = idTipoPropietario
    End Sub

    ''' <summary>Añade la barra a la parte superior de la ventana.</summary>
    Public Sub AgregaBarraModulo()
        Dim barra As New ToolStrip With {.Dock = DockStyle.None, .GripStyle = ToolStripGripStyle.Hidden, .Text = "Contactos"}
        barra.Items.Add(New ToolStripButton("Contacto16", Nothing, AddressOf VerContactos) With {.DisplayStyle = ToolStripItemDisplayStyle.Image, .ToolTipText = "Contactos"})
        If MostrarBotonesContacto Then
            barra.Items.Add(New ToolStripButton("Correo16", Nothing, AddressOf EnviarCorreo) With {.DisplayStyle = ToolStripItemDisplayStyle.Image, .ToolTipText = "Enviar correo"})
        End If
        myForm.ToolStripContainer.TopToolStripPanel.Controls.Add(barra)
    End Sub

    Private Sub VerContactos(ByVal sender As Object, ByVal e As EventArgs)
        Try
            With New ContactosForm
                .IdTipoPropietario_Asociado = iIdTipoPropietario
                .IdCampoEspecificoTipoPropietario_Contactos = iIdCampoEspecificoContactos
                .IdCampoEspecificoTipoPropietario_TipoContacto = iIdCampoEspecificoTipoContacto
                .CadenaIdsPropietario = CreaListaEnteros(myForm.GridPrincipal, myForm.NombreIdRegistro, ",", True)
                .ConAgrupados = False
                .MdiParent = myForm.MdiParent
                .Show()
            End With
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, myForm)
        End Try
    End Sub

    Private Sub EnviarCorreo(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Process.Start("mailto:" & CreaListaEnteros(myForm.GridPrincipal, "Email", ";", True))
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, myForm)
        End Try
    End Sub

End Class
