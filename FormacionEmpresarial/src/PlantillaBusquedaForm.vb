Imports Recursos.Comun

''' <summary>
''' Plantilla de las listas con el marco común (PlantillaBusqueda20Form) cuyo formulario de edición
''' es un GalvaraFormModi: la base busca con ProcSelect, abre el formulario de CogeFormularioModi
''' para nuevo, ver y modificar, y elimina con ProcDelete. Estas listas además buscan al abrirse,
''' no abren ni eliminan con doble clic, Intro o Supr, no ocultan los filtros al buscar desde la
''' barra y avisan de la falta de registro con el nombre de la acción.
''' Cada lista pone en su diseñador las columnas, los filtros y sus procedimientos.
''' </summary>
Public Class PlantillaBusquedaForm
    Inherits CompartidoFormacionEmpresarial.PlantillaBusqueda20Form

#Region " Para cada lista "

    ''' <summary>
    ''' Formulario de edición de la fila (Nothing para un registro nuevo); la acción le pone el Id.
    ''' Nothing deja la acción sin hacer.
    ''' </summary>
    Public Overridable Function CogeFormularioModi(ByVal fila As DataRow) As GalvaraFormModi
        Return Nothing
    End Function

    ''' <summary>
    ''' Parámetros propios de la lista, que se suman a los de los filtros marcados.
    ''' </summary>
    Public Overridable Sub CogeParametros(ByVal parametros As Datos.GestorParametros)
    End Sub

#End Region

#Region " Base "

    Public Overrides Function CogeFormularioModificacion(ByVal tipoAccion As TipoAccionEstandarFormulario, ByVal fila As DataRow) As GalvaraFormModi
        Return CogeFormularioModi(fila)
    End Function

    Public Overrides Sub CogeInformacionFiltros(ByRef parametros As Datos.GestorParametros, ByRef cadenaFiltrado As String)
        CogeParametros(parametros)
    End Sub

    Public Overrides Function TituloAvisoSinRegistro(ByVal accion As String) As String
        Return accion
    End Function

    ''' <summary>
    ''' Doble clic e Intro solo eligen en modo selección, y Supr no elimina.
    ''' </summary>
    Public Overrides Sub PreInicializacion()
        MyBase.PreInicializacion()
        AbrirFormulariosModificacionConDobleClick = False
        EliminarRegistrosConTeclaDelete = False
    End Sub

    ''' <summary>
    ''' Buscar desde la barra solo busca.
    ''' </summary>
    Public Overrides Sub EstablecerManejadoresAcciones()
        MyBase.EstablecerManejadoresAcciones()
        Marco.BotonBuscarBarra.Tag = New EventHandler(Sub(sender, e) Busqueda())
    End Sub

    ''' <summary>
    ''' La lista se busca al abrirse.
    ''' </summary>
    Public Overrides Sub PostInicializacion()
        Busqueda()
    End Sub

    Public Overrides Sub DespuesCargarDatos()
        ControlUX.FormatoRapidoGrid(Marco.Grid, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.Automatic)
    End Sub

    ''' <summary>
    ''' Tras guardar: un Id nuevo se añade a la tabla y uno que ya está se refresca en su fila; si
    ''' el Id no trae registro (un guardado de varias filas), la lista se busca de nuevo.
    ''' </summary>
    Public Overrides Sub ActualizaGrid(ByRef id As Integer)
        Try
            Dim fila As DataRow = Datos.CompruebaValorRegistro(myDataTable, NombreIdRegistro, id)
            Dim tabla As DataTable = Datos.Select(ProcSelect, NombreId, CStr(id))

            If tabla.Rows.Count = 0 Then
                Busqueda()
            ElseIf fila IsNot Nothing Then
                ControlUX.FormateaDataTable(tabla, Marco.Grid)
                fila.ItemArray = tabla.Rows(0).ItemArray
            ElseIf myDataTable.Rows.Count = 0 Then
                myDataTable = tabla
                ControlUX.CargaGrid(myDataTable, Marco.Grid)
            Else
                myDataTable.ImportRow(tabla.Rows(0))
            End If

            ActualizaContador()
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

#End Region

End Class
