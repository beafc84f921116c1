Namespace Recursos.ImpresionInformes2

    ''' <summary>
    ''' Orígenes de impresión de informes (@IdOrigenImpresion de up_Informes_Select).
    ''' </summary>
    Public Enum TiposInforme
        Aplicaciones = 1
    End Enum

    ''' <summary>
    ''' Elementos para los que se imprimen los informes de un origen: su tabla y las columnas de
    ''' identificador y de código.
    ''' </summary>
    Public Class ImpresionInformes2
        Public Property IdOrigenImpresion As TiposInforme
        Public Property DataTableElementosOrigen As DataTable
        Public Property CampoId As String
        Public Property CampoCodigo As String
        ''' <summary>Añade el identificador al nombre de cada elemento.</summary>
        Public Property ConcatenarCampoId As Boolean
    End Class

End Namespace
