''' <summary>
''' Plantilla de las listas GalvaraFormBusqueda20 con el marco común (MarcoBusqueda). Cada lista pone
''' en su diseñador las columnas, los filtros y sus procedimientos, y devuelve su formulario de
''' edición en CogeFormularioAccion. Como en la base, la lista se busca al pulsar Buscar.
''' </summary>
Public Class PlantillaBusqueda20Form
    Inherits GalvaraFormBusqueda20

    Protected Friend ReadOnly Marco As MarcoBusqueda

    Public Sub New()
        Marco = New MarcoBusqueda(Me)
        GridPrincipal = Marco.Grid
        GridModoSeleccion = Marco.Grid
        GroupBoxFiltros = Marco.Filtros
        ToolStripContainer = Marco.Contenedor
        BotonBuscar = Marco.BotonBuscar
        ToolStripProgressBar = Marco.BarraProgreso
        ToolStripStatusLabelFiltro = Marco.EtiquetaFiltro
        ToolStripStatusLabelRegistros = Marco.EtiquetaRegistros
    End Sub

#Region " Eventos "

    ''' <summary>
    ''' Sin ProcDelete no se ofrece eliminar, ni con el botón ni con la tecla Supr.
    ''' </summary>
    Public Overrides Sub PreInicializacion()
        Try
            Marco.QuitaAccionesSinProcedimiento(ProcInsert, ProcUpdate, ProcDelete)
            EliminarRegistrosConTeclaDelete = Not String.IsNullOrEmpty(ProcDelete)
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Public Overrides Sub EstablecerManejadoresAcciones()
        MyBase.EstablecerManejadoresAcciones()
        Marco.AsignaAcciones(AddressOf Nuevo, AddressOf Ver, AddressOf Modificar, AddressOf Eliminar, AddressOf Salir, AddressOf Filtrar, AddressOf Buscar)
    End Sub

#End Region

End Class
