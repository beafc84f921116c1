Namespace Recursos

    ''' <summary>
    ''' Selector de fecha que se abre en un día inicial (hoy, el lunes, el uno del mes…).
    ''' </summary>
    Public Class DateTimePickerI
        Inherits DateTimePicker

#Region "Declaraciones"
        Public Enum TipoDiaInicial
            Actual
            DiaActual
            Fecha
            Hoy
            HoyNulo
            InicioMes
            Lunes
            MesActual
            Ninguno
            Normal
            PrimerDiaMes
            PrimerDiaTrimestre
            PrimeroMesActual
            Uno_del_mes
        End Enum

        Private eDiaInicial As TipoDiaInicial
#End Region

        Public Sub New()
            EnlazaColorFoco(Me, Function() ColorFoco)
        End Sub

#Region "Propiedades"
        Public Property ColorFoco As Color

        ''' <summary>
        ''' Día que muestra el selector al crearse.
        ''' </summary>
        Public Property DiaInicial As TipoDiaInicial
            Get
                Return eDiaInicial
            End Get
            Set(value As TipoDiaInicial)
                eDiaInicial = value
                Dim fecha As Date? = FechaInicial(value)
                If fecha.HasValue Then Me.Value = fecha.Value
            End Set
        End Property
#End Region

#Region "Métodos"
        ''' <summary>
        ''' Como en Windows, la fecha que cambia el usuario queda marcada aunque no se muestre la
        ''' casilla (Mono solo la marca al elegirla en el calendario, no al teclearla).
        ''' </summary>
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            Dim antes As Date = Value
            MyBase.OnKeyDown(e)
            If Not ShowCheckBox AndAlso Value <> antes Then Checked = True
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            Dim antes As Date = Value
            MyBase.OnKeyPress(e)
            If Not ShowCheckBox AndAlso Value <> antes Then Checked = True
        End Sub

        ''' <summary>
        ''' Fecha de un día inicial; Nothing para Ninguno (se deja la que tenga).
        ''' </summary>
        Private Shared Function FechaInicial(tipo As TipoDiaInicial) As Date?
            Dim hoy As Date = Date.Today
            Select Case tipo
                Case TipoDiaInicial.Ninguno
                    Return Nothing
                Case TipoDiaInicial.Lunes
                    Return hoy.AddDays(-((CInt(hoy.DayOfWeek) + 6) Mod 7))
                Case TipoDiaInicial.InicioMes, TipoDiaInicial.MesActual, TipoDiaInicial.PrimerDiaMes, TipoDiaInicial.PrimeroMesActual, TipoDiaInicial.Uno_del_mes
                    Return New Date(hoy.Year, hoy.Month, 1)
                Case TipoDiaInicial.PrimerDiaTrimestre
                    Return New Date(hoy.Year, ((hoy.Month - 1) \ 3) * 3 + 1, 1)
                Case Else
                    Return hoy
            End Select
        End Function
#End Region

    End Class

End Namespace
