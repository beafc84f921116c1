Namespace Recursos.Comun.Impresiones

    ''' <summary>
    ''' Documento que procesa una importación: el registro al que pertenece y la ruta del archivo.
    ''' </summary>
    Public Class GestorDocumentos
        ''' <summary>Identificador del propietario (el curso en las importaciones de alumnos).</summary>
        Public Property Id As Integer
        Public Property Ruta As String
    End Class

End Namespace
