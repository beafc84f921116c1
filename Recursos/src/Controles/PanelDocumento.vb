Imports Recursos.Comun

Namespace Recursos

    ''' <summary>
    ''' Documento de identidad: tipo (DNI/NIF, NIE, pasaporte, CIF, otros, con los ids IdTipo*) y
    ''' número, que Validar comprueba según el tipo.
    ''' </summary>
    Public Class PanelDocumento
        Inherits UserControl

#Region "Declaraciones"
        ''' <summary>
        ''' Only Empresa and Juridica change behaviour: with them CargaTipos preselects CIF. Every
        ''' other value preselects DNI/NIF.
        ''' </summary>
        Public Enum TipoPersonaDocumento
            Ambitos
            Empresa
            Fisica
            Juridica
            Persona
        End Enum

        ''' <summary>
        ''' DropDownList limits the choice to the rows that CargaTipos adds. WithEvents lets the
        ''' handler at the end of the class forward its SelectedValueChanged.
        ''' </summary>
        Private WithEvents uxcmbTipoDocumento As New LabelCombo() With {.Texto = "Documento", .DropDownStyle = ComboBoxStyle.DropDownList}
        ''' <summary>
        ''' Upper casing means the letters of a DNI, NIE or CIF reach Validar in capitals.
        ''' </summary>
        Private WithEvents uxtxtDocumento As New LabelText() With {.Texto = "Número", .CharacterCasing = CharacterCasing.Upper}
        ''' <summary>
        ''' Set on the first call to CargaTipos. From then on the list is never rebuilt.
        ''' </summary>
        Private bTiposCargados As Boolean

        ''' <summary>
        ''' Raised when the number's text box is validated, not when the type changes.
        ''' </summary>
        Public Event ValueChanged As EventHandler
        Public Event LostFocusTextBoxDocumento As EventHandler
        Public Event SelectedValueChangedComboBoxTipoDocumento As EventHandler
#End Region

        Public Sub New()
            ' With two controls ColocaEnDosColumnas makes one row: the type combo on the left and
            ' the number on the right, each half the width.
            ColocaEnDosColumnas(Me, uxcmbTipoDocumento, uxtxtDocumento)
            ' Both handlers pass Me as sender, so subscribers see the panel rather than the inner
            ' text box.
            AddHandler uxtxtDocumento.TextBox.Validated, Sub(sender, e) RaiseEvent ValueChanged(Me, e)
            AddHandler uxtxtDocumento.TextBox.LostFocus, Sub(sender, e) RaiseEvent LostFocusTextBoxDocumento(Me, e)
        End Sub

#Region "Propiedades"
        Public Property TipoPersona As TipoPersonaDocumento
        Public Property IdTipoSinAsignar As Integer
        Public Property IdTipoDni As Integer
        Public Property IdTipoNie As Integer
        Public Property IdTipoPasaporte As Integer
        Public Property IdTipoCif As Integer
        Public Property IdTipoOtros As Integer
        ''' <summary>
        ''' The Mostrar* flags decide which rows are listed, while DNI/NIF is always listed.
        ''' MostrarNie and MostrarCif also gate the format checks in Validar.
        ''' </summary>
        Public Property MostrarNie As Boolean = True
        Public Property MostrarPasaporte As Boolean = True
        Public Property MostrarCif As Boolean = True
        Public Property MostrarOtros As Boolean

        ''' <summary>
        ''' País del titular: con uno (mayor que 0) distinto de IdPaisEspana el número no se comprueba.
        ''' </summary>
        Public Property IdPaisActual As Integer
        ''' <summary>
        ''' Compared with IdPaisActual. A current country of 0 or below counts as Spain, so the
        ''' checks still apply.
        ''' </summary>
        Public Property IdPaisEspana As Integer

        Public ReadOnly Property ComboBoxTipoDocumento As ComboBoxI
            Get
                ' Reading the combo from outside fills it first, even before the control is
                ' created.
                CargaTipos()
                Return uxcmbTipoDocumento.ComboBox
            End Get
        End Property

        Public ReadOnly Property TextBoxDocumento As TextBoxI
            Get
                Return uxtxtDocumento.TextBox
            End Get
        End Property
#End Region

#Region "Métodos"
        ''' <summary>
        ''' Llena los tipos la primera vez, con el de la persona (CIF para empresas) elegido.
        ''' </summary>
        Private Sub CargaTipos()
            If bTiposCargados Then Return
            ' The flag is set before filling, so any call made while the list is loading returns
            ' at once instead of adding the rows twice.
            bTiposCargados = True
            ' Each tuple holds the text shown, the id stored and whether the row is listed. The
            ' array order is the order of the list.
            For Each tipo As Tuple(Of String, Integer, Boolean) In {Tuple.Create("DNI/NIF", IdTipoDni, True), Tuple.Create("NIE", IdTipoNie, MostrarNie),
                                                                   Tuple.Create("Pasaporte", IdTipoPasaporte, MostrarPasaporte), Tuple.Create("CIF", IdTipoCif, MostrarCif),
                                                                   Tuple.Create("Otros", IdTipoOtros, MostrarOtros)}
                If tipo.Item3 Then uxcmbTipoDocumento.CustomTable.Add(New ComboBoxI.CustomTableRow() With {.Nombre = tipo.Item1, .Valor = tipo.Item2})
            Next
            uxcmbTipoDocumento.UsarCustomTable = True
            uxcmbTipoDocumento.CargaDatos()
            Dim esEmpresa As Boolean = TipoPersona = TipoPersonaDocumento.Empresa OrElse TipoPersona = TipoPersonaDocumento.Juridica
            ' Example: TipoPersona = Juridica with MostrarCif on preselects CIF. With MostrarCif
            ' off it preselects DNI/NIF, because there is no CIF row.
            uxcmbTipoDocumento.Valor = If(esEmpresa AndAlso MostrarCif, IdTipoCif, IdTipoDni)
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ' Filling on creation shows the list without any outside call.
            CargaTipos()
        End Sub

        ''' <summary>
        ''' El número casa con el tipo: letra de DNI/NIF, NIE o CIF; los demás tipos solo piden número.
        ''' </summary>
        Public Function Validar() As Boolean
            ' Loads the list if needed so the combo has a value to read.
            CargaTipos()
            Dim tipo As Object = uxcmbTipoDocumento.Valor
            Dim documento As String = uxtxtDocumento.Valor.Trim()
            ' Fails with no type, a blank number, or the unassigned type. When the unassigned and
            ' DNI ids share the same number, the selection is taken as DNI and passes.
            If IsDBNull(tipo) OrElse documento = "" OrElse (MismoValor(tipo, IdTipoSinAsignar) AndAlso Not MismoValor(tipo, IdTipoDni)) Then Return False
            ' For a foreign country any non-blank number is accepted without a format check.
            If IdPaisActual > 0 AndAlso IdPaisActual <> IdPaisEspana Then Return True
            If MismoValor(tipo, IdTipoDni) Then Return Datos.RegExp.ValidarDocumentoIdentificacion(documento, Datos.RegExp.TipoDocumentoIdentificacion.NIF)
            ' NIE and CIF are checked only when their rows are shown. Pasaporte, Otros and hidden
            ' types fall through to True.
            If MismoValor(tipo, IdTipoNie) AndAlso MostrarNie Then Return Datos.RegExp.ValidarDocumentoIdentificacion(documento, Datos.RegExp.TipoDocumentoIdentificacion.NIE)
            If MismoValor(tipo, IdTipoCif) AndAlso MostrarCif Then Return Datos.RegExp.ValidarDocumentoIdentificacion(documento, Datos.RegExp.TipoDocumentoIdentificacion.CIF)
            Return True
        End Function

        Private Sub uxcmbTipoDocumento_SelectedValueChanged(sender As Object, e As EventArgs) Handles uxcmbTipoDocumento.SelectedValueChanged
            RaiseEvent SelectedValueChangedComboBoxTipoDocumento(Me, e)
        End Sub
#End Region

    End Class

End Namespace
