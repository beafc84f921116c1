Namespace Recursos

    ''' <summary>
    ''' Base de los controles con cabecera (etiqueta o casilla de filtro) y un panel con el control
    ''' del valor. El panel empieza a AnchoCabecera + MargenPanelControles; si eso pisa la cabecera,
    ''' va debajo de ella cuando cabe y, si no, justo a su derecha. También va debajo, si cabe, cuando
    ''' a su lado le queda menos ancho que el de la cabecera.
    ''' </summary>
    Public MustInherit Class ControlCompuesto
        Inherits UserControl

#Region "Declaraciones"
        Private Const AnchoCabecera As Integer = 110
        Private iMargenPanelControles As Integer
        Protected ReadOnly Cabecera As Control
        Protected ReadOnly PanelControles As New Panel()
#End Region

        Protected Sub New(cabecera As Control)
            Me.Cabecera = cabecera
            cabecera.Location = New Point(0, 3)
            Controls.Add(PanelControles)
            Controls.Add(cabecera)
            MinimumSize = New Size(0, 24)
            Size = New Size(250, 24)
        End Sub

#Region "Propiedades"
        Public Property ColorFoco As Color

        ''' <summary>
        ''' Desplazamiento del panel de controles respecto a su posición normal.
        ''' </summary>
        Public Property MargenPanelControles As Integer
            Get
                Return iMargenPanelControles
            End Get
            Set(value As Integer)
                iMargenPanelControles = value
                PerformLayout()
            End Set
        End Property
#End Region

#Region "Métodos"
        ''' <summary>
        ''' Pone un control en el panel (por defecto ocupándolo entero) con el color de foco del
        ''' compuesto, o con el que se indique.
        ''' </summary>
        Protected Sub AnadeControl(control As Control, Optional dock As DockStyle = DockStyle.Fill, Optional colorFoco As Func(Of Color) = Nothing)
            control.Dock = dock
            PanelControles.Controls.Add(control)
            If dock = DockStyle.Fill Then control.BringToFront() Else control.SendToBack()
            EnlazaColorFoco(control, If(colorFoco, Function() Me.ColorFoco))
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim x As Integer = AnchoCabecera + iMargenPanelControles
            Dim y As Integer = 0
            ' Cabecera.Visible es falso con el formulario aún oculto: no se mira, y el panel queda ya donde se verá.
            If x < Cabecera.Right OrElse (Width - x < Cabecera.Width AndAlso Height >= Cabecera.Bottom + 22) Then
                If Height >= Cabecera.Bottom + 22 Then
                    x = 0
                    y = Cabecera.Bottom + 2
                Else
                    x = Cabecera.Right + 2
                End If
            End If
            PanelControles.SetBounds(x, y, Math.Max(0, Width - x), Math.Max(0, Height - y))
        End Sub
#End Region

    End Class

End Namespace
