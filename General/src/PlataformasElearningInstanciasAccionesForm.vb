''' <summary>
''' Instancias de plataformas e-learning asignadas a un propietario (por ejemplo una acción
''' formativa). El título lleva el nombre del propietario, leído con el procedimiento, la columna
''' y el parámetro que da el llamador.
''' </summary>
Public Class PlataformasElearningInstanciasAccionesForm
    Inherits MantenimientoForm

    Public Sub New(ByVal idPropietario As String, ByVal tipoPropietario As PlataformasElearning.TiposPropietarios, ByVal procSelectPropietario As String, _
                   ByVal campoId As String, ByVal campoNombre As String, ByVal parametroId As String)
        Dim propietario As DataRow = Recursos.Comun.Datos.SelectRegistro(procSelectPropietario, parametroId, idPropietario)
        Entidad("Instancias de plataformas e-learning - " & Recursos.Comun.Datos.CogeTextoSinNulos(propietario(campoNombre)), "Internet16", _
                "up_PlataformasElearningInstanciasPropietarios", "IdPlataformaElearningInstanciaPropietario")
        Columna("Plataforma", "Plataforma")
        Columna("Instancia", "Instancia")
        Columna("Url", "Url")
        Campo("Instancia", "IdPlataformaElearningInstancia", "up_PlataformasElearningInstancias_Select", "Nombre").Obligatorio = True
        For Each d As Dictionary(Of String, Object) In {ParametrosBusqueda, ParametrosFicha}
            d("@IdTipoPropietario") = CInt(tipoPropietario)
            d("@IdPropietario") = propietario(campoId)
        Next
    End Sub

End Class
