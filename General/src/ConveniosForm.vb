''' <summary>
''' Convenios colectivos. Es el buscador de convenio de las fichas de clientes, agrupaciones,
''' consultores y matrículas, que leen IdConvenio, Codigo, Convenio y NombreCodConvenio.
''' </summary>
Public Class ConveniosForm
    Inherits MantenimientoForm

    Public Sub New()
        Entidad("Convenios", "Libro16", "up_fx_Convenios", "IdConvenio")
        NombreValorModoSeleccion = "IdConvenio"
        NombreMostrarModoSeleccion = "NombreCodConvenio"
        Columna("Código", "Codigo")
        Columna("Convenio", "Convenio")
        Filtro(Of Recursos.FiltroText)("Código o nombre", "@NombreCodConvenio")
        Campo("Código", "Codigo").Obligatorio = True
        Campo("Convenio", "Convenio").Obligatorio = True
    End Sub

End Class
