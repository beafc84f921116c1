Namespace Recursos.Comun

    Partial Public Module ControlUX

        ''' <summary>
        ''' Base de los formularios de modificación de un registro (Id 0 = alta). El subformulario
        ''' carga y guarda sus datos y llama a OnFinGuardado; la base cierra con BotonSalir y, en
        ''' ModoVer, no deja guardar.
        ''' </summary>
        Public Class GalvaraFormModi
            Inherits GalvaraForm

            ''' <summary>El registro se ha guardado (los formularios de búsqueda refrescan su rejilla).</summary>
            Public Event FinGuardado As EventHandler

            Private WithEvents myBotonSalir As Button
            Private WithEvents myBotonGuardar As Button

#Region " Propiedades "
            ''' <summary>Clave del registro; 0 para uno nuevo.</summary>
            Public Property Id As Integer

            ''' <summary>Abierto solo para consultar.</summary>
            Public Property ModoVer As Boolean

            Public Property BotonSalir As Button
                Get
                    Return myBotonSalir
                End Get
                Set(value As Button)
                    myBotonSalir = value
                End Set
            End Property

            Public Property BotonGuardar As Button
                Get
                    Return myBotonGuardar
                End Get
                Set(value As Button)
                    myBotonGuardar = value
                End Set
            End Property
#End Region

#Region " Métodos "
            Protected Sub OnFinGuardado()
                RaiseEvent FinGuardado(Me, EventArgs.Empty)
            End Sub

            Public Sub CerrarFormulario()
                Close()
            End Sub

            ''' <summary>
            ''' En ModoVer, tras el Load del subformulario, se deshabilitan los botones de guardar
            ''' (BotonGuardar y los uxbtnGuardar del formulario).
            ''' </summary>
            Protected Overrides Sub OnLoad(e As EventArgs)
                MyBase.OnLoad(e)
                If Not ModoVer Then Exit Sub
                If myBotonGuardar IsNot Nothing Then myBotonGuardar.Enabled = False
                For Each guardar As Control In Controls.Find("uxbtnGuardar", True)
                    guardar.Enabled = False
                Next
            End Sub

            ''' <summary>
            ''' Pulsación de BotonGuardar: el guardado de los formularios antiguos va en su propio
            ''' manejador; GalvaraFormModi20 guarda aquí.
            ''' </summary>
            Friend Overridable Sub Guardar()
            End Sub

            Private Sub myBotonGuardar_Click(sender As Object, e As EventArgs) Handles myBotonGuardar.Click
                Guardar()
            End Sub

            Private Sub myBotonSalir_Click(sender As Object, e As EventArgs) Handles myBotonSalir.Click
                Close()
            End Sub
#End Region

        End Class

        ''' <summary>
        ''' Nombre antiguo de GalvaraFormModi.
        ''' </summary>
        Public Class IntecoFormModi
            Inherits GalvaraFormModi
        End Class

    End Module

End Namespace
