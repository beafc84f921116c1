Namespace Recursos

    ''' <summary>
    ''' Imagen del marco, con su giro y su volteo.
    ''' </summary>
    Public Class PictureBoxI
        Inherits PictureBox

        Public Enum TipoRotacion
            Rotacion0
            no_rota
        End Enum

        Public Enum TipoVolteado
            SinVolteo
            no_volteado
        End Enum

        Public Property Rotacion As TipoRotacion
        Public Property Volteado As TipoVolteado

    End Class

End Namespace
