Imports System.ComponentModel

Namespace Recursos

    ''' <summary>
    ''' Datos personales: nombre, apellidos, NUSS, sexo y fecha de nacimiento.
    ''' </summary>
    Public Class PanelDatosPersonales
        Inherits UserControl

#Region "Declaraciones"
        ''' <summary>
        ''' Texto is the caption shown with each field.
        ''' </summary>
        Private ReadOnly uxtxtNombre As New LabelText() With {.Texto = "Nombre"}
        Private ReadOnly uxtxtNuss As New LabelText() With {.Texto = "NUSS"}
        Private ReadOnly uxtxtPrimerApellido As New LabelText() With {.Texto = "1er apellido"}
        Private ReadOnly uxtxtSegundoApellido As New LabelText() With {.Texto = "2º apellido"}
        ''' <summary>
        ''' DropDownList limits sexo to the loaded items. AutoCargarDatos starts True, which is the
        ''' starting value of CargarDatosAlIniciar.
        ''' </summary>
        Private ReadOnly uxcmbSexo As New LabelCombo() With {.Texto = "Sexo", .DropDownStyle = ComboBoxStyle.DropDownList, .AutoCargarDatos = True}
        Private ReadOnly uxpckFechaNacimiento As New LabelDate() With {.Texto = "F. nacimiento", .Format = DateTimePickerFormat.Short}
#End Region

        ''' <summary>
        ''' The six fields go to ColocaEnDosColumnas in this order, which decides where each one is
        ''' placed.
        ''' </summary>
        Public Sub New()
            ColocaEnDosColumnas(Me, uxtxtNombre, uxtxtNuss, uxtxtPrimerApellido, uxtxtSegundoApellido, uxcmbSexo, uxpckFechaNacimiento)
        End Sub

#Region "Propiedades"
        ''' <summary>
        ''' The panel has no value properties of its own. Forms read and write the data through
        ''' these inner controls.
        ''' </summary>
        Public ReadOnly Property TextBoxNombre As TextBoxI
            Get
                Return uxtxtNombre.TextBox
            End Get
        End Property

        Public ReadOnly Property TextBoxPrimerApellido As TextBoxI
            Get
                Return uxtxtPrimerApellido.TextBox
            End Get
        End Property

        Public ReadOnly Property TextBoxSegundoApellido As TextBoxI
            Get
                Return uxtxtSegundoApellido.TextBox
            End Get
        End Property

        Public ReadOnly Property TextBoxNuss As TextBoxI
            Get
                Return uxtxtNuss.TextBox
            End Get
        End Property

        Public ReadOnly Property ComboBoxSexo As ComboBoxI
            Get
                Return uxcmbSexo.ComboBox
            End Get
        End Property

        Public ReadOnly Property DateTimePickerFechaNacimiento As DateTimePickerI
            Get
                Return uxpckFechaNacimiento.DateTimePicker
            End Get
        End Property

        ''' <summary>
        ''' This returns the combo's own list, so the items the designer serializes into it feed the
        ''' sexo combo directly.
        ''' </summary>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property CustomTable As List(Of ComboBoxI.CustomTableRow)
            Get
                Return uxcmbSexo.CustomTable
            End Get
        End Property

        ''' <summary>
        ''' Chooses between CustomTable and the stored procedure as the source of the sexo list.
        ''' Nothing is stored here; the flag passes straight to the combo.
        ''' </summary>
        Public Property UsarCustomTable As Boolean
            Get
                Return uxcmbSexo.UsarCustomTable
            End Get
            Set(value As Boolean)
                uxcmbSexo.UsarCustomTable = value
            End Set
        End Property

        ''' <summary>
        ''' Llenar la lista de sexos con ProcedimientoSexo al abrirse.
        ''' </summary>
        Public Property CargarDatosAlIniciar As Boolean
            Get
                ' Pass-through to the combo, so there is a single flag to keep in sync.
                Return uxcmbSexo.AutoCargarDatos
            End Get
            Set(value As Boolean)
                uxcmbSexo.AutoCargarDatos = value
            End Set
        End Property

        ''' <summary>
        ''' ProcedimientoSexo, MiembroMostrarSexo and MiembroValorSexo map to the combo's
        ''' ProcSelect, MiembroMostrar and MiembroValor.
        ''' </summary>
        Public Property ProcedimientoSexo As String
            Get
                Return uxcmbSexo.ProcSelect
            End Get
            Set(value As String)
                uxcmbSexo.ProcSelect = value
            End Set
        End Property

        Public Property MiembroMostrarSexo As String
            Get
                Return uxcmbSexo.MiembroMostrar
            End Get
            Set(value As String)
                uxcmbSexo.MiembroMostrar = value
            End Set
        End Property

        Public Property MiembroValorSexo As String
            Get
                Return uxcmbSexo.MiembroValor
            End Get
            Set(value As String)
                uxcmbSexo.MiembroValor = value
            End Set
        End Property
#End Region

    End Class

End Namespace
