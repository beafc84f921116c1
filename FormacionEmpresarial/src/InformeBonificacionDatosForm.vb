Imports Recursos
Imports Recursos.Comun
Imports Recursos.Comun.Office
Imports CompartidoFormacionEmpresarial

''' <summary>
''' Collects the figures the user types in, fills the Word template with them plus client, course
''' and student data, and shows the document.
''' </summary>
Public Class InformeBonificacionDatosForm


#Region "Declaraciones"
    ''' <summary>
    ''' Comma-separated course IDs, passed as they are to both report queries.
    ''' </summary>
    Private sIdsCurso As String
    Private iIdCliente As Integer

    ''' <summary>
    ''' Id´s de cursos seleccionados para sacar informe de bonificación separados por comas.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property IdsCurso() As String
        Get
            Return sIdsCurso
        End Get
        Set(ByVal value As String)
            sIdsCurso = value
        End Set
    End Property

    ''' <summary>
    ''' Id del cliente al que pertenecen los cursos seleccionados. 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property IdCliente() As Integer
        Get
            Return iIdCliente
        End Get
        Set(ByVal value As Integer)
            iIdCliente = value
        End Set
    End Property

#End Region

#Region "Eventos"

    Private Sub InformeBonificacionDatosForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            'damos el formato apropiado al campo mes de bonificación para que solo se muestre el mes y el año.
            uxpckMesBonificacion.DateTimePicker.Format = DateTimePickerFormat.Custom
            ' Only month and year are shown. This uses the same pattern as the MesBonificacion
            ' column, so the form and the report agree.
            uxpckMesBonificacion.DateTimePicker.CustomFormat = "MMMM / yyyy"
            'Cargamos el icono para los botones
            Recursos.Comun.ControlUX.CargaIconos(Me)

        Catch ex As Exception
            ' A failure while loading is logged and the form still opens.
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxbtnVisualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnVisualizar.Click
        Try
            Dim oInformeWord As New GestorWord
            'ruta de nuestra plantilla
            oInformeWord.RutaWord = GLOBAL_Ruta & "\Listados\InformeBonificacionTelrivel.doc"

            ' The first argument is the text to insert and the second is the marker in the
            ' template.
            oInformeWord.TextosSustituir.Add(uxpckFechaComunicacionEmpresa.Valor, "xFechaComunicacionx")
            oInformeWord.TextosSustituir.Add(uxtxtMesAplicacion.Valor, "xMesAplicacionx")
            oInformeWord.TextosSustituir.Add(uxtxtMesPresentacion.Valor, "xMesPresentacionx")
            oInformeWord.TextosSustituir.Add(Format(CDec(uxtxtImporteBonificable.Valor), "N2"), "xImporteBonificablex")
            oInformeWord.TextosSustituir.Add(Format(CDec(uxtxtCreditoAsignado.Valor), "N2"), "xCreditoAsignadox")
            oInformeWord.TextosSustituir.Add(Format(CDec(uxtxtCreditoConsumido.Valor), "N2"), "xCreditoConsumidox")
            oInformeWord.TextosSustituir.Add(Format(CDec(uxtxtAportaciónPrivadaExigida.Valor), "N2"), "xAportacionPrivadaExigidax")
            oInformeWord.TextosSustituir.Add(Format(CDec(uxtxtAportacionPrivadaRealizada.Valor), "N2"), "xAportacionPrivadaRealizadax")
            ' Available credit is assigned minus consumed, e.g. 1000 - 250.5 shown as 749.50. CDec
            ' throws on text that is not a number, which ends in the catch below.
            oInformeWord.TextosSustituir.Add(Format(CDec(uxtxtCreditoAsignado.Valor) - CDec(uxtxtCreditoConsumido.Valor), "N2"), "xCreditoDisponiblex")

            'calculamos el año a partir del mes de bonificacion que introduce el usuario + 1 

            oInformeWord.TextosSustituir.Add(uxpckMesBonificacion.Valor.Year + 1, "xAnox")


            'obtenemos el cif y la razón social del cliente.
            Dim dtCliente As DataTable = Datos.Select("up_fe_Clientes_Select", "@IdCliente", iIdCliente)
            ' If the client is not found, the markers are still replaced, with empty text.
            If Not dtCliente Is Nothing AndAlso dtCliente.Rows.Count > 0 Then
                oInformeWord.TextosSustituir.Add(dtCliente.Rows(0).Item("CIF"), "xCifClientex")
                oInformeWord.TextosSustituir.Add(dtCliente.Rows(0).Item("RazonSocial"), "xRazonSocialClientex")
            Else
                oInformeWord.TextosSustituir.Add(String.Empty, "xCifClientex")
                oInformeWord.TextosSustituir.Add(String.Empty, "xRazonSocialClientex")
            End If


            'creamos la tabla de cursos , pasándole nuestro datatable
            '1 - obtenemos los cursos que coinciden con los IDs
            Dim dtCursos As DataTable = Datos.Select("up_fe_Cursos_Select_InformeBonificacion", "@IdsCurso", sIdsCurso, "@IdCliente", iIdCliente)
            ' With no matching courses, table 1 is not registered and the report still opens with
            ' the other data.
            If Not dtCursos Is Nothing AndAlso dtCursos.Rows.Count > 0 Then

                'Añadimos al datatable los campos que no vienen y que son necesarios para el listado:

                'Coste salarial
                dtCursos.Columns.Add("CosteSalarial")
                ' The column must be added before the value is written. An empty field becomes 0,
                ' so the cell reads "0.00 €".
                Datos.ActualizaValorRegistro(dtCursos, "CosteSalarial", Format(CDec(Datos.IsEmpty(uxtxtCosteSalarial.Valor, 0)), "N2") & " €")

                'Aportacion privada
                dtCursos.Columns.Add("AportacionPrivada")
                Datos.ActualizaValorRegistro(dtCursos, "AportacionPrivada", Format(CDec(Datos.IsEmpty(uxtxtAportacionPrivada.Valor, 0)), "N2") & " €")

                'Bonificacion
                dtCursos.Columns.Add("Bonificacion")
                Datos.ActualizaValorRegistro(dtCursos, "Bonificacion", Format(CDec(Datos.IsEmpty(uxtxtBonificacion.Valor, 0)), "N2") & " €")

                'Mes bonificación
                dtCursos.Columns.Add("MesBonificacion")
                Datos.ActualizaValorRegistro(dtCursos, "MesBonificacion", Format(uxpckMesBonificacion.Valor, "MMMM / yyyy"))

                'Fecha de comunicación a la empresa
                dtCursos.Columns.Add("ComunicadoEmpresa")
                Datos.ActualizaValorRegistro(dtCursos, "ComunicadoEmpresa", Format(uxpckFechaComunicacionEmpresa.Valor, "dd/MM/yyyy"))


                'formateamos el campo importe total factura en la tabla y le añadimos "€".
                dtCursos.Columns.Add("ImporteTotalFactura")
                For Each oRow As DataRow In dtCursos.Rows
                    ' ImporteFactura must hold a number in every row, because CDec fails on a null
                    ' or text value and then no report is shown.
                    oRow.Item("ImporteTotalFactura") = Format(CDec(oRow.Item("ImporteFactura")), "N2") & " €"
                Next


                'añadimos la tabla de cursos al word.
                oInformeWord.Tablas.Add("1", 5, TablaWord.ModoLlenadoColumnas.MultiplesColumnasNombre, dtCursos)

                'obligatorio decirle desde qué registro empieza a meter los datos de la tabla ya que 
                'el 1 ocupa los títulos de las columnas
                oInformeWord.Tablas.Item("1").RegistroInicio = 2
                oInformeWord.Tablas.Item("1").EliminarUltimaFila = True

                'aquí le pasamos el nombre de las columnas de nuestra tabla.
                oInformeWord.Tablas.Item("1").RelacionIndiceColumna.Add(1, "CodigoAccionFormativa")
                oInformeWord.Tablas.Item("1").RelacionIndiceColumna.Add(2, "Codigo")
                oInformeWord.Tablas.Item("1").RelacionIndiceColumna.Add(3, "NumeroAlumnos")
                oInformeWord.Tablas.Item("1").RelacionIndiceColumna.Add(4, "ImporteTotalFactura")
                oInformeWord.Tablas.Item("1").RelacionIndiceColumna.Add(5, "CosteSalarial")
                oInformeWord.Tablas.Item("1").RelacionIndiceColumna.Add(6, "AportacionPrivada")
                oInformeWord.Tablas.Item("1").RelacionIndiceColumna.Add(7, "Bonificacion")
                oInformeWord.Tablas.Item("1").RelacionIndiceColumna.Add(8, "MesBonificacion")
                oInformeWord.Tablas.Item("1").RelacionIndiceColumna.Add(9, "ComunicadoEmpresa")
            End If

            'Añadimos la tabla con la información de los alumnos de cada curso.
            Dim dtAlumnosCursos As DataTable = Datos.Select("up_fe_CursosAlumnos_Select_InformeBonificacion", "@IdsCurso", sIdsCurso, "@IdCliente", iIdCliente)
            ' With no students, table 2 is not registered.
            If Not dtAlumnosCursos Is Nothing AndAlso dtAlumnosCursos.Rows.Count > 0 Then
                oInformeWord.Tablas.Add("2", 6, TablaWord.ModoLlenadoColumnas.MultiplesColumnasNombre, dtAlumnosCursos)
                oInformeWord.Tablas.Item("2").RegistroInicio = 2
                oInformeWord.Tablas.Item("2").EliminarUltimaFila = True
                ' Column names here must match the result of the students query.
                oInformeWord.Tablas.Item("2").RelacionIndiceColumna.Add(1, "CodigoAccionFormativa")
                oInformeWord.Tablas.Item("2").RelacionIndiceColumna.Add(2, "CodigoCurso")
                oInformeWord.Tablas.Item("2").RelacionIndiceColumna.Add(3, "ApellidosAlumno")
                oInformeWord.Tablas.Item("2").RelacionIndiceColumna.Add(4, "NombreAlumno")
                oInformeWord.Tablas.Item("2").RelacionIndiceColumna.Add(5, "DocumentoAlumno")
                oInformeWord.Tablas.Item("2").RelacionIndiceColumna.Add(6, "NussAlumno")
            End If

            'visualizamos el informe 
            oInformeWord.MuestraWord()

            'cerramos el formulario
            Me.Close()

        Catch ex As Exception
            ' Any failure, from a bad number to a query error, is logged here. Me.Close is
            ' skipped, so the form stays open with its entered data.
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub
#End Region
End Class
