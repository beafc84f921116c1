Namespace Recursos

    ''' <summary>
    ''' Dirección: dirección, población, código postal, país y provincia. Las provincias solo se
    ''' eligen cuando el país es España (IdPaisEspana).
    ''' </summary>
    Public Class PanelDireccion
        Inherits UserControl

#Region "Declaraciones"
        Private ReadOnly uxtxtDireccion As New LabelText() With {.Texto = "Dirección"}
        Private ReadOnly uxtxtPoblacion As New LabelText() With {.Texto = "Población"}
        Private ReadOnly uxtxtCodigoPostal As New LabelText() With {.Texto = "C. postal"}
        ''' <summary>
        ''' WithEvents lets uxcmbPais_SelectedValueChanged be attached with Handles. The province
        ''' combo is hooked with AddHandler in the constructor instead.
        ''' </summary>
        Private WithEvents uxcmbPais As New LabelCombo() With {.Texto = "País", .AutoCargarDatos = True}
        Private ReadOnly uxcmbProvincia As New LabelCombo() With {.Texto = "Provincia", .AutoCargarDatos = True}
        ''' <summary>
        ''' These three fields reach the inner fields only when Ajusta runs, that is, after one of
        ''' their setters. Until then the inner fields keep their own focus color and margin.
        ''' </summary>
        Private cColorFoco As Color
        Private bCambiarColorEnFoco As Boolean = True
        Private iMargenPanelControles As Integer

        ''' <summary>
        ''' Raised by the constructor's handler, so forms can follow province changes without
        ''' reaching into the inner combo.
        ''' </summary>
        Public Event SelectedIndexChangedProvincia As EventHandler
#End Region

        Public Sub New()
            ColocaEnDosColumnas(Me, uxtxtDireccion, Nothing, uxtxtPoblacion, uxtxtCodigoPostal, uxcmbPais, uxcmbProvincia)
            ' The inner combo's event is re-raised with the panel as sender and the original
            ' EventArgs.
            AddHandler uxcmbProvincia.ComboBox.SelectedIndexChanged, Sub(sender, e) RaiseEvent SelectedIndexChangedProvincia(Me, e)
        End Sub

#Region "Propiedades"
        ''' <summary>
        ''' Compared with the selected country value in uxcmbPais_SelectedValueChanged. It is 0
        ''' until a form sets it.
        ''' </summary>
        Public Property IdPaisEspana As Integer
        Public Property MostrarLongitudLatitud As Boolean

        Public ReadOnly Property TextBoxDireccion As TextBoxI
            Get
                Return uxtxtDireccion.TextBox
            End Get
        End Property

        Public ReadOnly Property TextBoxPoblacion As TextBoxI
            Get
                Return uxtxtPoblacion.TextBox
            End Get
        End Property

        Public ReadOnly Property TextBoxCodigoPostal As TextBoxI
            Get
                Return uxtxtCodigoPostal.TextBox
            End Get
        End Property

        Public ReadOnly Property ComboBoxPais As ComboBoxI
            Get
                Return uxcmbPais.ComboBox
            End Get
        End Property

        Public ReadOnly Property ComboBoxProvincia As ComboBoxI
            Get
                Return uxcmbProvincia.ComboBox
            End Get
        End Property

        ''' <summary>
        ''' ProcedimientoPaises, MiembroMostrarPaises and MiembroValorPaises are pass-throughs to
        ''' the country combo's ProcSelect, MiembroMostrar and MiembroValor. The Provincias trio
        ''' does the same for the province combo.
        ''' </summary>
        Public Property ProcedimientoPaises As String
            Get
                Return uxcmbPais.ProcSelect
            End Get
            Set(value As String)
                uxcmbPais.ProcSelect = value
            End Set
        End Property

        Public Property MiembroMostrarPaises As String
            Get
                Return uxcmbPais.MiembroMostrar
            End Get
            Set(value As String)
                uxcmbPais.MiembroMostrar = value
            End Set
        End Property

        Public Property MiembroValorPaises As String
            Get
                Return uxcmbPais.MiembroValor
            End Get
            Set(value As String)
                uxcmbPais.MiembroValor = value
            End Set
        End Property

        ''' <summary>
        ''' Pass-through to the country combo's AnadirElementoSinAsignar flag.
        ''' </summary>
        Public Property AnadirElementoSinAsignarPaises As Boolean
            Get
                Return uxcmbPais.AnadirElementoSinAsignar
            End Get
            Set(value As Boolean)
                uxcmbPais.AnadirElementoSinAsignar = value
            End Set
        End Property

        Public Property ProcedimientoProvincias As String
            Get
                Return uxcmbProvincia.ProcSelect
            End Get
            Set(value As String)
                uxcmbProvincia.ProcSelect = value
            End Set
        End Property

        Public Property MiembroMostrarProvincias As String
            Get
                Return uxcmbProvincia.MiembroMostrar
            End Get
            Set(value As String)
                uxcmbProvincia.MiembroMostrar = value
            End Set
        End Property

        Public Property MiembroValorProvincias As String
            Get
                Return uxcmbProvincia.MiembroValor
            End Get
            Set(value As String)
                uxcmbProvincia.MiembroValor = value
            End Set
        End Property

        Public Property AnadirElementoSinAsignarProvincias As Boolean
            Get
                Return uxcmbProvincia.AnadirElementoSinAsignar
            End Get
            Set(value As Boolean)
                uxcmbProvincia.AnadirElementoSinAsignar = value
            End Set
        End Property

        ''' <summary>
        ''' Setting the color pushes it, together with the margin, to all five fields through
        ''' Ajusta.
        ''' </summary>
        Public Property ColorFoco As Color
            Get
                Return cColorFoco
            End Get
            Set(value As Color)
                cColorFoco = value
                Ajusta()
            End Set
        End Property

        ''' <summary>
        ''' Los campos toman ColorFoco mientras tienen el foco.
        ''' </summary>
        Public Property CambiarColorEnFoco As Boolean
            Get
                Return bCambiarColorEnFoco
            End Get
            Set(value As Boolean)
                bCambiarColorEnFoco = value
                Ajusta()
            End Set
        End Property

        ''' <summary>
        ''' Applied to all five fields through Ajusta.
        ''' </summary>
        Public Property MargenPanelControles As Integer
            Get
                Return iMargenPanelControles
            End Get
            Set(value As Integer)
                iMargenPanelControles = value
                Ajusta()
            End Set
        End Property
#End Region

#Region "Métodos"
        ''' <summary>
        ''' Pasa el color de foco y el margen a los campos.
        ''' </summary>
        Private Sub Ajusta()
            ' The array is typed as ControlCompuesto, so all five LabelText and LabelCombo fields
            ' get the same color and margin in one loop.
            For Each campo As ControlCompuesto In {uxtxtDireccion, uxtxtPoblacion, uxtxtCodigoPostal, uxcmbPais, uxcmbProvincia}
                campo.ColorFoco = If(bCambiarColorEnFoco, cColorFoco, Color.Empty)
                campo.MargenPanelControles = iMargenPanelControles
            Next
        End Sub

        ''' <summary>
        ''' Fuera de España la provincia queda vacía y sin poder elegirse.
        ''' </summary>
        Private Sub uxcmbPais_SelectedValueChanged(sender As Object, e As EventArgs) Handles uxcmbPais.SelectedValueChanged
            ' MismoValor compares the country value, an object, with the integer IdPaisEspana.
            Dim esEspana As Boolean = MismoValor(uxcmbPais.Valor, IdPaisEspana)
            ' Clearing the selection fires the combo's SelectedIndexChanged, so
            ' SelectedIndexChangedProvincia is raised too. For example, going from Spain to
            ' another country clears and disables the province. Going back re-enables it, but it
            ' stays empty.
            If Not esEspana Then uxcmbProvincia.ComboBox.SelectedIndex = -1
            uxcmbProvincia.ComboBox.Enabled = esEspana
        End Sub
#End Region

    End Class

End Namespace
