Namespace ComunFE

    ''' <summary>
    ''' Tipos de la base de datos de Formación Empresarial y funciones comunes de carga de listas,
    ''' histórico y directorios. Es un Module para que sus enumerados se usen sin calificar al
    ''' importar RecursosFE.ComunFE.
    ''' </summary>
    Public Module Datos

#Region "Enumerados"

        ''' <summary>IdTipoDefinicion de up_fe_Tipos_Select.</summary>
        Public Enum TipoDefinicion
            TiposAccionesFormativas = 1
            AccionesFormativasTiposAccionesFormativas = 1
            Estados = 2
            AccionesFormativasTiposEstados = 2
            TiposNivelesPuestosTrabajo = 3
            Modalidades = 4
            TipoContrato = 29
            TipoLaboral = 30
            TiposEstudios = 36
            TiposCategoriasProfesionales = 37
            TiposAreasFuncionales = 38
            TiposGruposCotizacion = 39
            TipoDocumentacion = 41
            TiposDocumentacion = 41
            TipoDocumentacionCurso = 41
            TipoDocumento = 42
            TiposDocumento = 42
            TipoDocumentoCurso = 42
            Documentos = 42
            EstadoInspeccion = 51
            TipoAlerta = 52
            TipoMedio = 53
            TipoLlamada = 57
            TipoIncidencia = 63
            TipoProducto = 68
            TC_TipoProducto = 68
            TipoEstado = 69
            TipoBonificacion = 70
            TC_TipoPresupuesto = 71
            TC_EstadoPresupuesto = 72
            TC_Tipo_Tarifa = 73
            TC_ParametrosModuloEconomico = 74
            DM_ImporteComunidadAutonomaPresupuesto = 75
            TipoPartida = 76
            TiposAFTipoPartida = TipoPartida
            PartidasImportes = TipoPartida
            PorcentajeMargenContratado = 79
            TiposClientes = 80
            AcuerdoPorcentajeCualificacion = PorcentajeMargenContratado
            PlataformaElearning = 82
            PlataformaElearningInstancia = 83
            SubTipoDocumento = 84
        End Enum

        ''' <summary>IdTipoDefinicion de up_fx_Tipos_Select (tipos de documento de identidad).</summary>
        Public Enum TipoDefinicionTelrivel
            TipoDocumento = 4
            TipoDocumentoIdentificacion = 4
        End Enum

        ''' <summary>Tipos de relación de alertas e incidencias (definición 62).</summary>
        Public Enum TiposRelacion
            Ninguno = 0
            cursos = 301
            Docentes_cursos = 302
            AlumnoPlataforma = 303
            ' Las incidencias de cada ámbito son las que se guardan desde el curso, el alumno o el docente.
            Incidencia_Grupo = cursos
            Incidencia_AlumnoGrupo = AlumnoPlataforma
            Incidencia_DocenteGrupo = Docentes_cursos
            PlataformaElearning_Empresa = 307
            PlataformaElearningInstancia_Empresa = 308
        End Enum

        ''' <summary>Estados de alerta (definición 64).</summary>
        Public Enum EstadoAlerta
            Pendiente = 311
            Solucionada = 312
        End Enum

        ''' <summary>Tipos de medio (definición 53).</summary>
        Public Enum TiposMedio
            LlamadaTelefonica = 315
        End Enum

        ''' <summary>Niveles de acción formativa (definición 3).</summary>
        Public Enum TipoNivel
            NoAplica = 318
        End Enum

        Public Enum Niveles
            Básico = 319
            Medio_Superior = 320
        End Enum

        ''' <summary>Estados de acción formativa (definición 2).</summary>
        Public Enum TiposEstados
            Cerrado = 322
        End Enum

        ''' <summary>Estados de curso (TipoDefinicion.TipoEstado).</summary>
        Public Enum eEstado
            Inactivo = 325
        End Enum

        ''' <summary>Tipos de bonificación de curso (TipoDefinicion.TipoBonificacion).</summary>
        Public Enum TipoBonificacionCurso
            Bonificado = 61
        End Enum

        Public Enum eTipoBonificacion
            No_corresponde = 328
        End Enum

        ''' <summary>Tipos de producto de curso (TipoDefinicion.TipoProducto).</summary>
        Public Enum eTipoProducto
            Bonificado = 230
            Producto_Bonificado = 230
            FSE = 231
            Fundae = 232
            Producto_Latam = 233
            Producto_LatamBonificado = 234
        End Enum

        ''' <summary>Tipos de producto de presupuesto (TipoDefinicion.TC_TipoProducto).</summary>
        Public Enum TipoProductoCurso
            AccionFormativaMedidaAula = 250
            AccionFormativaMedidaEmpresa = 251
            AccionFormativaMixtaMedidaAula = 252
            GestionBonificacion = 253
            Garrotia_ConvenioColaboracion2017 = 254
        End Enum

        Public Enum TiposProducto
            Dinamización = 255
            Teleformación_On_Line = 256
            Consultoría_MF0601_Dinamización_a_la_carta = 257
            TIC_Contable_Netsuitte_Access_ERP_Competitiv_ = 258
            Master_Internacional_en_Gestión_Empresarial = 259
        End Enum

        ''' <summary>Tipos de servicio de las condiciones económicas (definición 65).</summary>
        Public Enum TiposCondicionesEconomicas
            Dinamización = 330
            Servicio_para_Dinamización = 331
            Servicio_de_Dinamización = 332
        End Enum

        ''' <summary>Tipos de presupuesto (TipoDefinicion.TC_TipoPresupuesto).</summary>
        Public Enum TipoPresupuesto
            Catalogo = 71
            AccionAMedida = 72
            GastionBonificacion = 73
        End Enum

        Public Enum TiposPresupuesto
            Grupo = 335
            Servicio = 336
            Material_Didáctico = 337
        End Enum

        Public Class TiposTablasMaestras
            Public Enum enumTipoCoste
                Catalogo = 71
                Medida = 72
                GestionBonificacion = 73
            End Enum
        End Class

        ''' <summary>Tipos de acción formativa (definición 1).</summary>
        Public Enum TipoAccionFormativa
            AMedida = 39
            Catalogo = 40
        End Enum

        ''' <summary>Modalidades (definición 4).</summary>
        Public Enum eTipoModalidad
            Presencial = 8
            ADistancia = 9
            Mixta = 10
            Teleformacion = 11
        End Enum

        Public Enum Paises
            Espana = 60
        End Enum

        Public Enum TipoBooleano
            No = 0
            Si = 1
        End Enum

        ''' <summary>@IdTipo de los documentos y la documentación estándar asignados (los de AccionesFormativasForm).</summary>
        Public Enum TipoOrigenDocumento
            Documento = 111
            Documentacion = 112
        End Enum

        ''' <summary>@IdTipoPropietario de up_fe_DatosContacto.</summary>
        Public Enum TipoPropietario
            EntidadesImpartidoras = 20
            LugaresImparticion = 21
        End Enum

        ''' <summary>Tipos de propietario del módulo de archivos.</summary>
        Public Enum TiposPropietariosArchivos
            SolicitudEjecucionProyecto = 30
        End Enum

        ''' <summary>@IdModulo del histórico de modificaciones (up_fe_Historico_*).</summary>
        Public Enum ModuloHistoricoFE
            PRESUPUESTO = 1
            PRESUPUESTO_PARTIDAS = 2
        End Enum

#End Region

#Region "Listas"

        ''' <summary>Carga un combo o una lista con los tipos (Nombre/IdTipo) de una definición.</summary>
        Public Sub CargaTipos(ByVal control As ListControl, ByVal tipo As TipoDefinicion)
            CargaLista(control, Recursos.Comun.Datos.Select("up_fe_Tipos_Select", "@IdTipoDefinicion", CInt(tipo)), "Nombre", "IdTipo")
        End Sub

        Public Sub CargaProvincias(ByVal combo As ComboBox)
            CargaLista(combo, Recursos.Comun.Datos.Select("up_fx_Provincias_Select"), "NombrePro", "IdProvincia")
        End Sub

        Public Sub CargaPaises(ByVal combo As ComboBox)
            CargaLista(combo, Recursos.Comun.Datos.Select("up_fx_Paises_Select"), "Nombre", "IdPais")
        End Sub

        ''' <summary>Enlaza la tabla; una lista recién cargada queda sin selección.</summary>
        Friend Sub CargaLista(ByVal control As ListControl, ByVal tabla As DataTable, ByVal mostrar As String, ByVal valor As String)
            Recursos.Comun.ControlUX.EnlazaLista(control, tabla, mostrar, valor, TypeOf control Is ListBox)
        End Sub

        ''' <summary>Servidores de subida de documentos (Principal, Direccion, Usuario, Contrasena).</summary>
        Public Function CogeDirectorios() As DataTable
            Return Recursos.Comun.Datos.Select("up_fe_Directorios_Select")
        End Function

#End Region

#Region "Alumnos"

        ''' <summary>
        ''' Da de baja la matrícula. Devuelve False sin hacer nada si el alumno sigue matriculado
        ''' en la plataforma, que hay que desmatricular antes.
        ''' </summary>
        Public Function BajaAlumno(ByVal idCursoAlumno As Integer) As Boolean
            Dim fila As DataRow = Recursos.Comun.Datos.SelectRegistro("up_fe_CursosAlumnos_Select", "@IdCursoAlumno", idCursoAlumno)
            If CBool(Recursos.Comun.Datos.IsNull(fila("MatriculadoPlataforma"), False)) Then Return False
            Recursos.Comun.Datos.Execute("up_fe_CursosAlumnos_Update_Baja", "@IdCursoAlumno", idCursoAlumno, "@Baja", 1)
            Return True
        End Function

#End Region

#Region "Histórico"

        ''' <summary>
        ''' Guarda en el histórico (el mismo de Recursos.Comun.Datos.HistoricoDelete) los cambios
        ''' pendientes de la tabla: un registro por campo cambiado de cada fila nueva, modificada o
        ''' borrada.
        ''' </summary>
        Public Sub HistoricoGuardar(ByVal modulo As ModuloHistoricoFE, ByVal id As Integer, ByVal tabla As DataTable, ByVal idUsuario As Integer, ByVal idTipoUsuario As Integer, ByVal descripcion As String)
            For Each fila As DataRow In tabla.Rows
                If fila.RowState = DataRowState.Unchanged Then Continue For
                Dim operacion As String = If(fila.RowState = DataRowState.Added, "Insert", If(fila.RowState = DataRowState.Deleted, "Delete", "Update"))
                For Each columna As DataColumn In tabla.Columns
                    Dim anterior As Object = If(fila.HasVersion(DataRowVersion.Original), fila(columna, DataRowVersion.Original), DBNull.Value)
                    Dim nuevo As Object = If(fila.HasVersion(DataRowVersion.Current), fila(columna, DataRowVersion.Current), DBNull.Value)
                    If Object.Equals(anterior, nuevo) Then Continue For
                    Recursos.Comun.Datos.Execute("up_fe_Historico_Insert", "@IdModulo", CInt(modulo), "@IdRegistro", id, "@IdUsuario", idUsuario, _
                        "@IdTipoUsuario", idTipoUsuario, "@Descripcion", descripcion, "@Operacion", operacion, _
                        "@Campo", columna.ColumnName, "@ValorAnterior", Convert.ToString(anterior), "@ValorNuevo", Convert.ToString(nuevo))
                Next
            Next
        End Sub

#End Region

    End Module

End Namespace
