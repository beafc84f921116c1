Imports System.ComponentModel

Namespace Recursos.Comun

    Partial Public Module ControlUX

#Region " Enumerados "

        ''' <summary>
        ''' Forma de comparar un valor de filtro, tal como se describe en el texto del filtrado.
        ''' </summary>
        Public Enum CadenaArgs
            Ninguno
            Contiene
            Contenga
            Contenido
            ContieneTexto
            ContieneTodoIgual
            Cualquiera
            I_Comienza_Por
            Inicio
            StartWith
            Igual
            I_Es_Igual_a
            Numerico
            Numero
            SinComillas
            Texto
            Todas
        End Enum

        Public Enum ComprobarSeguridadFormulario
            E
        End Enum

        Public Enum EstiloBarrasFormulario
            EnDegradadoNaranja
        End Enum

        ''' <summary>
        ''' Filas de una rejilla que entran en una lista de valores.
        ''' </summary>
        Public Enum FormaSeleccion
            SoloSeleccionado
            SeleccionVaciaEliminaLista
            AsignadosDesasignados
            Todas
            Todos
        End Enum

        Public Enum MetodoFormato
            FormatoSencillo
            CeldaALaColumna
            Menos5
        End Enum

        ''' <summary>
        ''' Acceso a datos de los formularios de modificación: SinAcceso no lee el registro.
        ''' </summary>
        Public Enum TipoAccesoDatosFormulario
            ModiStandard
            LeerRegistroEnForzarEditar
            CargarDatos
            SELECT_UPDATE
            SinAcceso
        End Enum

        Public Enum TipoAccionEstandarFormulario
            Nuevo
            Ver
            Modificar
        End Enum

        Public Enum TipoAperturaFormularioModificacion
            Alta
            Modificacion
            Consulta
        End Enum

        Public Enum TipoAyudaOnline
            TodoUnNodo
        End Enum

        Public Enum TipoColor
            ColorCelda
        End Enum

        Public Enum VersionFormulario
            Normal
            Version1
        End Enum

#End Region

#Region " Clases auxiliares "

        ''' <summary>
        ''' Texto de ayuda de un control del formulario (ToolTipColeccion).
        ''' </summary>
        Public Class ToolTipRow
            Public Property Control As Control
            Public Property Texto As String
        End Class

        ''' <summary>
        ''' Ids de los registros abiertos en formularios de modificación desde una búsqueda.
        ''' </summary>
        Public Class ColeccionIds
            Private ReadOnly myIds As New List(Of KeyValuePair(Of String, String))

            Public Sub Add(id As Object, Optional nombreFormulario As String = "")
                myIds.Add(New KeyValuePair(Of String, String)(Convert.ToString(id), If(nombreFormulario, "")))
            End Sub

            ''' <summary>El id está abierto en ese formulario (o en uno añadido sin nombre).</summary>
            Public Function Contains(id As Object, Optional nombreFormulario As String = "") As Boolean
                Return Indice(id, nombreFormulario) >= 0
            End Function

            Friend Sub Remove(id As Object, nombreFormulario As String)
                Dim i As Integer = Indice(id, nombreFormulario)
                If i >= 0 Then myIds.RemoveAt(i)
            End Sub

            Private Function Indice(id As Object, nombreFormulario As String) As Integer
                Return myIds.FindIndex(Function(par) par.Key = Convert.ToString(id) AndAlso
                                           (par.Value = "" OrElse String.IsNullOrEmpty(nombreFormulario) OrElse par.Value = nombreFormulario))
            End Function
        End Class

        ''' <summary>
        ''' Colores propios de la aplicación.
        ''' </summary>
        Public Class EstiloPersonalizadoAplicacion
            Public Shared Property ColorFondoLabelVertical As Color = Color.FromArgb(120, 167, 184)
        End Class

        ''' <summary>
        ''' Módulo de archivos adjuntos de un formulario.
        ''' </summary>
        <TypeConverter(GetType(ExpandableObjectConverter))>
        Public Class InformacionArchivos
            Public Property ModuloArchivosActivo As Boolean
            Public Property IdTipoPropietario As Integer
            Public Property NombreValorModuloArchivos As String
            Public Property NombreMostrarModuloArchivos As String
            Public Property AltoGrids As Integer
            Public Property Delegado As Object
            Public Property ListaPropiedadesArchivoForm As Object
        End Class

        ''' <summary>
        ''' Columnas de los avisos por correo y SMS.
        ''' </summary>
        <TypeConverter(GetType(ExpandableObjectConverter))>
        Public Class InformacionAvisos
            Public Property NombreOrigenEnvio As String
            Public Property CampoEmail As String
            Public Property CampoSms As String
            Public Property CampoIdPropietario As String
            Public Property CampoCadenaParaAñadirATitulo As String
        End Class

        ''' <summary>
        ''' Criterios guardados.
        ''' </summary>
        <TypeConverter(GetType(ExpandableObjectConverter))>
        Public Class InformacionCriterios
            Public Property CampoID As String
            Public Property CadenaValoresFiltro As String
        End Class

        ''' <summary>
        ''' Módulo de informes de un formulario.
        ''' </summary>
        <TypeConverter(GetType(ExpandableObjectConverter))>
        Public Class InformacionInformes
            Public Property ModuloInformesActivo As Boolean
            Public Property IdOrigenImpresion As Integer
            Public Property CampoIdentificador As String
            Public Property CampoEmail As String
            Public Property FiltroComboSociedad As FiltroCombo
            Public Property MostrarRegistroAvisos As Boolean
            Public Property UsarVersion2 As Boolean
        End Class

        ''' <summary>
        ''' Columnas de las notificaciones de un registro.
        ''' </summary>
        <TypeConverter(GetType(ExpandableObjectConverter))>
        Public Class InformacionNotificaciones
            Public Property CampoIdRegistro As String
            Public Property CampoDescripcionRegistro As String
            Public Property CampoIdIdentidad As String
            Public Property CampoIdSociedad As String
        End Class

        <TypeConverter(GetType(ExpandableObjectConverter))>
        Public Class InformacionObservaciones
            Public Property IconosLLamativos As Boolean
        End Class

        ''' <summary>
        ''' Punteo (marcado) de registros.
        ''' </summary>
        <TypeConverter(GetType(ExpandableObjectConverter))>
        Public Class InformacionPunteos
            Public Property CampoID As String
            Public Property CadenaValoresFiltro As String
        End Class

#End Region

    End Module

End Namespace
