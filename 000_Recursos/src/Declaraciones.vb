Namespace Recursos

    ''' <summary>
    ''' Estado compartido de la aplicación (GLOBAL_*), fijado en el acceso.
    ''' </summary>
    Public Module Declaraciones

    End Module

End Namespace
