Imports System.ComponentModel
Imports Recursos.Comun

Namespace Recursos

    ''' <summary>
    ''' Base de los filtros de los formularios de búsqueda: una casilla que activa el filtro y el
    ''' control del valor. Activo, el filtro añade su parámetro a la búsqueda y su texto a la
    ''' descripción del filtrado; inactivo no añade nada.
    ''' </summary>
    Public MustInherit Class FiltroBase
        Inherits ControlCompuesto

#Region "Declaraciones"
        Public Enum EstiloControl
            CajaTextoMedia
            CheckBox
            ConCheckBox
            ControlFiltroGeneral
            Cuadricula
            [Default]
            Extendido
            FiltroList
            General
            Ninguno
            NoDefinido
            Normal
            Recogido
            Recurso
            SinApariencia
            predeterminado
        End Enum

        Public Event CheckedChanged As EventHandler
#End Region

        Protected Sub New()
            MyBase.New(New CheckBox() With {.Name = "uxchkFiltro", .AutoSize = True})
            AddHandler CheckBox.CheckedChanged, Sub(sender, e) RaiseEvent CheckedChanged(Me, e)
        End Sub

#Region "Propiedades"
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property CheckBox As CheckBox
            Get
                Return CType(Cabecera, CheckBox)
            End Get
        End Property

        Public Property Checked As Boolean
            Get
                Return CheckBox.Checked
            End Get
            Set(value As Boolean)
                CheckBox.Checked = value
            End Set
        End Property

        Public Property Estilo As EstiloControl
        Public Property NombreParametro As String
        Public Property GenerarParametros As Boolean = True
        Public Property GenerarCadenaFiltrado As Boolean = True
#End Region

#Region "Métodos"
        ''' <summary>
        ''' Valor que recibe el procedimiento.
        ''' </summary>
        Protected MustOverride Function ValorFiltro() As Object

        ''' <summary>
        ''' Valor tal como se lee en la descripción del filtrado.
        ''' </summary>
        Protected Overridable Function TextoFiltro() As String
            Return Convert.ToString(ValorFiltro())
        End Function

        ''' <summary>
        ''' Si el filtro está activo, añade su parámetro y "Etiqueta: valor; " a la descripción.
        ''' </summary>
        Public Overridable Sub CogeInformacionFiltro(parametros As Datos.GestorParametros, ByRef cadenaFiltrado As String)
            If Not Checked Then Return
            If GenerarParametros Then AnadeParametros(parametros)
            If GenerarCadenaFiltrado Then cadenaFiltrado &= CheckBox.Text & ": " & TextoFiltro() & "; "
        End Sub

        ''' <summary>
        ''' Añade NombreParametro con el valor del filtro.
        ''' </summary>
        Protected Overridable Sub AnadeParametros(parametros As Datos.GestorParametros)
            If Not String.IsNullOrEmpty(NombreParametro) Then parametros.Add(NombreParametro, ValorFiltro())
        End Sub

        ''' <summary>
        ''' Cuando el usuario cambia el valor, el filtro se activa.
        ''' </summary>
        Protected Sub ValorCambiado(sender As Object, e As EventArgs)
            If PanelControles.ContainsFocus Then Checked = True
        End Sub
#End Region

    End Class

End Namespace
