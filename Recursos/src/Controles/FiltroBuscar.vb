Imports System.ComponentModel
Imports Recursos.Comun

Namespace Recursos

    ''' <summary>
    ''' Filtro con buscador: filtra por el id del registro buscado o elegido en el formulario
    ''' enlazado.
    ''' </summary>
    Public Class FiltroBuscar
        Inherits FiltroBase
        Implements IBuscador

#Region "Declaraciones"
        ''' <summary>
        ''' This value is stored through CargadoDatos, and this class never reads it.
        ''' </summary>
        Public Enum TipoCargadoDatos
            AlInicializar
            Automatico
            Automático
            Diferido
            Manual
            Parcial
        End Enum

        ''' <summary>
        ''' WithEvents lets the Handles clauses below receive the core's events. The core is built
        ''' with this filter as its argument.
        ''' </summary>
        Private WithEvents oBuscador As NucleoBuscador

        ''' <summary>
        ''' ClickBoton and DatosNecesitados are raised again with the filter as sender, so handlers
        ''' see the filter and not the core.
        ''' </summary>
        Public Event ClickBoton As EventHandler
        Public Event DatosNecesitados As EventHandler
#End Region

        Public Sub New()
            ' The text box is docked Fill and brought to front, and the button is docked Right and
            ' sent to back. WinForms docks back-most controls first, so the button takes the right
            ' edge and the text box fills what is left.
            oBuscador = New NucleoBuscador(Me)
            AnadeControl(oBuscador.TextBox)
            AnadeControl(oBuscador.Boton, DockStyle.Right)
        End Sub

#Region "Propiedades"
        ''' <summary>
        ''' These are plain storage for the IBuscador members. The class itself does not read them.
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
        Public Property ControlEnlazado As ControlUX.IRegistroSeleccionable Implements IBuscador.ControlEnlazado
        Public Property DataTable As DataTable Implements IBuscador.DataTable

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ParametrosSelect As New MultiDataParametrosSelect() Implements IBuscador.ParametrosSelect

        ''' <summary>
        ''' En un filtro se conserva lo escrito aunque no case con ningún registro.
        ''' </summary>
        Private ReadOnly Property EscrituraLibre As Boolean = True Implements IBuscador.EscrituraLibre

        Public Property AutoCargarDatos As Boolean
        Public Property CargadoDatos As TipoCargadoDatos
        Public Property TipoDatosValidacion As TextBoxI.TipoDatos

        Public Property LanzarClickBotonF4 As Boolean
            Get
                ' This is delegated to the core, and the filter keeps no copy of its own.
                Return oBuscador.LanzarClickBotonF4
            End Get
            Set(value As Boolean)
                oBuscador.LanzarClickBotonF4 = value
            End Set
        End Property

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
                ' The id lives only in the core; 0 means no record has been chosen.
                Return oBuscador.Valor
            End Get
            Set(value As Integer)
                oBuscador.Valor = value
            End Set
        End Property

        Public ReadOnly Property ValorNullableOfInteger As Integer?
            Get
                ' CType(Nothing, Integer?) makes If return Integer?, so 0 gives an empty value and
                ' 15 gives 15. With a bare Nothing, If would infer Integer and turn 0 back into 0.
                Return If(Valor = 0, CType(Nothing, Integer?), Valor)
            End Get
        End Property

        Public Property TextoTextBox As String
            Get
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
#End Region

#Region "Métodos"
        Public Sub CargaDatos()
            oBuscador.CargaDatos()
        End Sub

        ''' <summary>
        ''' Sin registro elegido se envía nulo.
        ''' </summary>
        Protected Overrides Function ValorFiltro() As Object
            ' A Valor of 0 sends DBNull to the procedure, so with no record chosen the parameter
            ' goes as null. CObj gives both branches the type Object.
            Return If(Valor = 0, DBNull.Value, CObj(Valor))
        End Function

        Protected Overrides Function TextoFiltro() As String
            ' The filter description shows what the user sees and not the id. For example, a
            ' checkbox "Cliente" with the text "Ana" adds "Cliente: Ana; ".
            Return TextoTextBox
        End Function

        Private Sub oBuscador_ClickBoton(sender As Object, e As EventArgs) Handles oBuscador.ClickBoton
            RaiseEvent ClickBoton(Me, e)
        End Sub

        Private Sub oBuscador_DatosNecesitados(sender As Object, e As EventArgs) Handles oBuscador.DatosNecesitados
            RaiseEvent DatosNecesitados(Me, e)
        End Sub

        Private Sub oBuscador_IdSeleccionadoCambiado(sender As Object, e As EventArgs) Handles oBuscador.IdSeleccionadoCambiado
            ' A change of the selected id turns the filter on only while focus is inside its
            ' panel. Setting Valor from code while focus is elsewhere leaves Checked unchanged.
            ValorCambiado(sender, e)
        End Sub
#End Region

    End Class

End Namespace
