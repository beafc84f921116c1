Imports System.ComponentModel
Imports Recursos.Comun

Namespace Recursos

    ''' <summary>
    ''' Etiqueta y buscador: se escribe y se busca con ProcSelect, o se elige el registro en el
    ''' formulario enlazado con el botón "...".
    ''' </summary>
    Public Class LabelBuscar
        Inherits LabelBase
        Implements IBuscador

#Region "Declaraciones"
        Public Enum TipoCargadoDatos
            AlAbrirControlPadre
            AlFocus
            AlValidad
            Automatica
            Automatico
            Automático
            BajoAlta
            Diferido
            MayorIgualCaracteres
            NoCargado
            PrimeraCarga
            SOLO_CLAVE
            SinCargarDatos
            servidor
        End Enum

        ''' <summary>
        ''' The core that owns the text box and the button and holds the id and the text; this
        ''' control only lays them out and relays its events.
        ''' </summary>
        Private WithEvents oBuscador As NucleoBuscador

        ''' <summary>
        ''' Each of these events is re-raised from the core's matching event, with this control as
        ''' sender.
        ''' </summary>
        Public Event ClickBoton As EventHandler
        Public Event DatosNecesitados As EventHandler
        Public Event IdSeleccionadoCambiado As EventHandler
        Public Event AsignacionCompletada As EventHandler
#End Region

        Public Sub New()
            ' Me is passed in, and the search settings below implement IBuscador, so the core can
            ' read them through that interface.
            oBuscador = New NucleoBuscador(Me)
            ' The text box is added first; the button comes second and is docked to the right.
            AnadeControl(oBuscador.TextBox)
            AnadeControl(oBuscador.Boton, DockStyle.Right)
        End Sub

#Region "Propiedades"
        ''' <summary>
        ''' Plain stored settings; the shown code reads them only through the IBuscador members they
        ''' implement.
        ''' </summary>
        Public Property Buscador As Boolean Implements IBuscador.Buscador
        Public Property ProcSelect As String Implements IBuscador.ProcSelect
        Public Property NombreParametroFiltrado As String Implements IBuscador.NombreParametroFiltrado
        Public Property MiembroMostrar As String Implements IBuscador.MiembroMostrar
        Public Property MiembroValor As String Implements IBuscador.MiembroValor
        Public Property MiembroFiltrar As String Implements IBuscador.MiembroFiltrar
        Public Property Caracteres As Integer Implements IBuscador.Caracteres
        Public Property IgnorarAcentos As Boolean Implements IBuscador.IgnorarAcentos
        Public Property AnchoListBox As Integer Implements IBuscador.AnchoListBox
        Public Property EscrituraLibre As Boolean Implements IBuscador.EscrituraLibre
        Public Property ControlEnlazado As ControlUX.IRegistroSeleccionable Implements IBuscador.ControlEnlazado
        Public Property DataTable As DataTable Implements IBuscador.DataTable

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ParametrosSelect As New MultiDataParametrosSelect() Implements IBuscador.ParametrosSelect

        Public Property AutoCargarDatos As Boolean
        Public Property CargadoDatos As TipoCargadoDatos
        Public Property TipoDatosValidacion As TextBoxI.TipoDatos
        Public Property NombreCampoMostrar As String
        Public Property MiembroValorSecundario As String
        Public Property AnchoCompletoListBox As Boolean
        Public Property AnchoTexto As Boolean

        ''' <summary>
        ''' Returns the core's text box itself, not a copy.
        ''' </summary>
        Public ReadOnly Property TextBox As TextBoxI
            Get
                Return oBuscador.TextBox
            End Get
        End Property

        ''' <summary>
        ''' Id del registro elegido (0 sin elegir).
        ''' </summary>
        Public Property Valor As Integer
            Get
                ' The id comes from the core, which holds it.
                Return oBuscador.Valor
            End Get
            Set(value As Integer)
                oBuscador.Valor = value
            End Set
        End Property

        Public ReadOnly Property ValorNullableOfInteger As Integer?
            Get
                ' Maps 0 to Nothing and passes any other id through, so 0 gives Nothing and 42
                ' gives 42. The CType is needed because a bare Nothing here would be typed as
                ' Integer and would yield 0.
                Return If(Valor = 0, CType(Nothing, Integer?), Valor)
            End Get
        End Property

        ''' <summary>
        ''' Texto mostrado del registro.
        ''' </summary>
        Public Property TextoTextBox As String
            Get
                ' Reads and writes the core's text, not the text box directly.
                Return oBuscador.Texto
            End Get
            Set(value As String)
                oBuscador.Texto = value
            End Set
        End Property

        Public Property CharacterCasing As CharacterCasing
            Get
                Return oBuscador.TextBox.CharacterCasing
            End Get
            Set(value As CharacterCasing)
                oBuscador.TextBox.CharacterCasing = value
            End Set
        End Property

        Public Property TextAlign As HorizontalAlignment
            Get
                Return oBuscador.TextBox.TextAlign
            End Get
            Set(value As HorizontalAlignment)
                oBuscador.TextBox.TextAlign = value
            End Set
        End Property

        ''' <summary>
        ''' Se puede escribir y buscar.
        ''' </summary>
        Public Property Habilitado As Boolean
            Get
                ' Reports only the text box's ReadOnly state, so enabling the button separately
                ' does not change the result.
                Return Not oBuscador.TextBox.ReadOnly
            End Get
            Set(value As Boolean)
                ' The text box and the button are switched together, so that when this is False
                ' the user can neither type nor use the button.
                oBuscador.TextBox.ReadOnly = Not value
                oBuscador.Boton.Enabled = value
            End Set
        End Property

        Public Property BotonBuscarVisible As Boolean
            Get
                Return oBuscador.Boton.Visible
            End Get
            Set(value As Boolean)
                ' Hiding the button leaves searching by typing available.
                oBuscador.Boton.Visible = value
            End Set
        End Property
#End Region

#Region "Métodos"
        ''' <summary>
        ''' Carga en DataTable todas las filas del procedimiento.
        ''' </summary>
        Public Sub CargaDatos()
            ' Delegates loading to the core.
            oBuscador.CargaDatos()
        End Sub

        Private Sub oBuscador_ClickBoton(sender As Object, e As EventArgs) Handles oBuscador.ClickBoton
            ' This and the handlers that follow relay the core's events, replacing the sender with
            ' this control.
            RaiseEvent ClickBoton(Me, e)
        End Sub

        Private Sub oBuscador_DatosNecesitados(sender As Object, e As EventArgs) Handles oBuscador.DatosNecesitados
            RaiseEvent DatosNecesitados(Me, e)
        End Sub

        Private Sub oBuscador_IdSeleccionadoCambiado(sender As Object, e As EventArgs) Handles oBuscador.IdSeleccionadoCambiado
            RaiseEvent IdSeleccionadoCambiado(Me, e)
        End Sub

        Private Sub oBuscador_AsignacionCompletada(sender As Object, e As EventArgs) Handles oBuscador.AsignacionCompletada
            RaiseEvent AsignacionCompletada(Me, e)
        End Sub
#End Region

    End Class

End Namespace
