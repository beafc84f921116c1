Imports RecursosFE.ComunFE.Datos
Imports Recursos.Comun
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.Datos

Public Class TiposModiForm

#Region " Propiedades "
    ''' <summary>
    ''' Holds the record loaded in Load; the save binds onto it.
    ''' </summary>
    Dim myDataTable As DataTable ' Tabla de datos donde se almacenan los datos.
    Dim iIdTipoDefinicion As TipoDefinicion
    Public Property IdTipoDefinicion() As TipoDefinicion
        Get
            Return iIdTipoDefinicion
        End Get
        Set(ByVal rvalue As TipoDefinicion)
            iIdTipoDefinicion = rvalue
        End Set
    End Property
    Dim bMostrarNumeric As Boolean
    ''' <summary>
    ''' Read in Load and on save, so it must be set before the form loads and must not change
    ''' afterwards.
    ''' </summary>
    Public Property MostrarNumeric() As Boolean
        Get
            Return bMostrarNumeric
        End Get
        Set(ByVal value As Boolean)
            bMostrarNumeric = value
        End Set
    End Property
#End Region

#Region " Métodos "
    Private Sub PlantillaModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Me.Load

        Try
            ' Le asignamos su correspondiente icono a cada botón.
            CargaIconos(Me)

            ' Visibility is set before the select so the right control shows even when no row
            ' comes back, as for a new record.
            If bMostrarNumeric Then
                uxnumNombre.Visible = True
                uxTextBoxNombre.Visible = False
            Else
                uxnumNombre.Visible = False
                uxTextBoxNombre.Visible = True
            End If


            ' Cargamos todos los datos del formulario
            myDataTable = Datos.Select(ProcSelect, Me.NombreId, CType(Id, String))

            ' Debe ser registro único.
            ' Se incluye aquí el código para que aparezcan los datos en caso de modificación.
            If myDataTable.Rows.Count > 0 Then
                ' Only the first row is read; the select by Id is expected to return a single
                ' record.
                With myDataTable.Rows(0)
                    If bMostrarNumeric Then
                        uxnumNombre.Visible = True
                        uxTextBoxNombre.Visible = False
                        PonerValor(.Item("Nombre"), uxnumNombre)
                    Else
                        uxnumNombre.Visible = False
                        uxTextBoxNombre.Visible = True
                        PonerValor(.Item("Nombre"), uxTextBoxNombre)
                    End If
                    PonerValor(.Item("Descripcion"), uxTextBoxDescripcion)

                    ' No puedes modificar los 'datos del sistema'.
                    uxTextBoxNombre.Enabled = CType(.Item("Bloqueado"), Int32) = 0

                End With
            End If

        Catch ex As Exception
            ' Se ha producido un error al cargar los datos, así que
            ' se informa y se hace un log del error.
            ControlErrores.Log(ex, Me)
        End Try

    End Sub

    Private Sub uxButtonGuardar_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles uxButtonGuardar.Click

        ' The binder works on the table loaded in Load, so the new or existing Id can afterwards
        ' be read from its first row.
        Dim EnlacesDeDatos As New GestorEnlaces(myDataTable)

        Try
            ' Actualizamos el estado del cursor 
            Me.Cursor = Cursors.WaitCursor

            ' Pedimos confirmación.
            If MsgBox("¿Confirma que desea guardar los datos?", _
                      MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Confirmación") _
                <> MsgBoxResult.Yes Then
                ' Each early exit resets the cursor itself, because the reset at the end runs only
                ' after a successful save.
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            ' Realizamos la validación de los datos.
            If Not Validacion() Then
                ' Ha habido errores de validación de datos, así que se sale.
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            ' Los datos están validados, así que seguimos con el proceso.
            With EnlacesDeDatos
                ' Indica si en caso de que la tabla esté vacía, inserte una fila.
                .RellenarPrimerRegistro = True

                ' Cambiamos los procesos del objeto para que almacene los datos.
                .ProcedimientoInsert = Me.ProcInsert
                .ProcedimientoUpdate = Me.ProcUpdate

                ' Relaciona el campo devuelto por el proceso SELECT con el parámetro del procedimiento
                .Add(Me.NombreIdRegistro, Me.NombreId, True)

                ' Añade los controles que se van a enlazar con los campos 
                ' Todos los elementos de unión añadidos son sobre la primera fila

                If bMostrarNumeric Then
                    ' The numeric control carries its own field and parameter names, set to Nombre
                    ' and @Nombre, so both modes write the same column.
                    .Add(uxnumNombre.NombreCampo, uxnumNombre.NombreParametro).Valor = uxnumNombre.Valor
                Else
                    ' Only leading spaces are removed; trailing spaces are kept.
                    .Add("Nombre", "@Nombre").Valor = uxTextBoxNombre.Text.TrimStart
                End If
                .Add("Descripcion", "@Descripcion").Valor = uxTextBoxDescripcion.Text

                ' Parámetros adicionales de los procedimientos.
                .ParametrosExtra.Add("@IdIdentidad", Recursos.Declaraciones.GLOBAL_IdIdentidad)
                ' Sent on both insert and update, so IdTipoDefinicion must be set before the form
                ' is shown.
                .ParametrosExtra.Add("@IdTipoDefinicion", iIdTipoDefinicion)

                ' Actualizamos los datos.
                .Actualiza()
            End With


            ' Mostramos en la propiedad, el último ID procesado
            ' Si se ha producido una inserción, el proceso al finalizar la transacción
            ' realiza un SELECT que devuelve el valor del nuevo ID, tenemos que ver cual és.
            Id = CType(myDataTable.Rows(0).Item(NombreIdRegistro), Int32)

            ' Ejecutamos el evento de finalización de guardado
            OnFinGuardado()

            ' Cerramos el formulario
            Me.Close()

            ' Reestablece el puntero del ratón.
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ControlErrores.Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Returns False only when the name is required and empty; the numeric control is not checked
    ''' here.
    ''' </summary>
    Private Function Validacion() As Boolean
        Try
            ' Inicializamos la variable.
            Validacion = True

            ' El campo nombre sólo se valida para el resto de definiciones.
            If iIdTipoDefinicion <> TipoDefinicion.AcuerdoPorcentajeCualificacion Then
                ' El nombre es obligatorio.
                If String.IsNullOrEmpty(uxTextBoxNombre.Text.Trim()) Then
                    uxErrorProvider.SetError(uxTextBoxNombre, "Por favor, introduzca un nombre.")
                    Validacion = False
                Else
                    ' Clears any error left from an earlier attempt.
                    uxErrorProvider.SetError(uxTextBoxNombre, "")
                End If
            End If


        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try

    End Function

#End Region


End Class
