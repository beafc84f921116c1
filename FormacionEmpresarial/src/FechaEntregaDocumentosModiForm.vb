Imports Recursos.Comun
Imports System.Windows.Forms

Public Class FechaEntregaDocumentosModiForm

    Private myDataTable As DataTable
    Private btEsDiploma As Byte
    Private sIdsCursoAlumno As String

    ''' <summary>
    ''' 1 means the diploma date is edited; anything else means the documents date.
    ''' </summary>
    Public Property EsDiploma() As Byte
        Get
            Return btEsDiploma
        End Get
        Set(ByVal Value As Byte)
            btEsDiploma = Value
        End Set
    End Property

    Public Property IdsCursoAlumno() As String
        Get
            Return sIdsCursoAlumno
        End Get
        Set(ByVal Value As String)
            sIdsCursoAlumno = Value
        End Set
    End Property

    '---------------------------------------------------------------------------------------
    ' Procedure : FechaEntregaDocumentosModiForm_Load()
    ' DateTime  : 16/09/2004 10:10
    ' Purpose   : Realiza la carga del formulario para la última apertura
    '---------------------------------------------------------------------------------------
    Private Sub PlantillaModiForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Carga los iconos del usuario
            ControlUX.CargaIconos(Me)

            'Carga la fecha de entrega de los documentos
            'Aquí tenemos que decidir si es la fecha de entrega de DOCUMENTOS o la fecha de entrega de DIPLOMAS
            myDataTable = Datos.Select(ProcSelect, "@IdsCursoAlumno", sIdsCursoAlumno)

            ' Only a value of 1 selects the diploma date; 0 and any other value fall through to
            ' the document date. This must run before the row is read, because NombreCampo picks
            ' the column below.
            If btEsDiploma = 1 Then
                'Pasamos a modificar la fecha de entrega de diplomas
                uxpckFecha.NombreCampo = "FechaEntregaDiplomas"
                uxpckFecha.NombreParametro = "@FechaEntregaDiplomas"
                ProcUpdate = "up_fe_CursosAlumnos_Update_FechaEntregaDiplomas"
            Else
                'Pasamos a modificar la fecha de entrega de documentos
                uxpckFecha.NombreCampo = "FechaEntregaDocumentos"
                uxpckFecha.NombreParametro = "@FechaEntregaDocumentos"
                ProcUpdate = "up_fe_CursosAlumnos_Update_FechaEntregaDocumentos"
            End If

            If myDataTable.Rows.Count > 0 Then
                With myDataTable.Rows(0)
                    ' A null date leaves the picker unchecked, which stands for "no delivery date"
                    ' and is saved back as null.
                    If .Item(uxpckFecha.NombreCampo) IsNot DBNull.Value Then
                        ControlUX.PonerValor(.Item(uxpckFecha.NombreCampo), uxpckFecha)
                        uxpckFecha.DateChecked = True
                    Else
                        uxpckFecha.DateChecked = False
                    End If
                End With
            Else
                MsgBox("No se pueden mostrar los datos de la fecha de entrega.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Información")
                ' With no rows there is nothing to edit, so the form closes during Load.
                Me.Close()
            End If
        Catch ex As Exception
            Call ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxbtnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click
        Dim GestorEnlaces As New Datos.GestorEnlaces(myDataTable)

        Try
            Me.Cursor = Cursors.WaitCursor
            If MsgBox("¿Confirma que desea guardar los datos?", vbQuestion + vbYesNo, "Confirmación") <> MsgBoxResult.Yes Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            If Validacion() = False Then
                MsgBox("No hay datos de alumnos a editar debido a algún tipo de error. Por favor, avise a su administrador.")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            With GestorEnlaces
                .ProcedimientoUpdate = Me.ProcUpdate
                .RellenarPrimerRegistro = True

                'Los parámetros extra para el procedimiento Update
                .ParametrosExtra.Add("@IdsCursoAlumno", IdsCursoAlumno)

                'Añadimos a la colección del GestorEnlaces los campos que han de ser guardados
                'con sus correspondientes valores

                'La Fecha de entrega de los documentos
                If uxpckFecha.DateChecked Then
                    .Add(uxpckFecha.NombreCampo, uxpckFecha.NombreParametro).Valor = uxpckFecha.Valor
                Else
                    ' An unchecked picker writes DBNull, which clears the stored date.
                    .Add(uxpckFecha.NombreCampo, uxpckFecha.NombreParametro).Valor = DBNull.Value
                End If

                'Actualizamos la base de datos.
                .Actualiza()
            End With

            ' Reads the first loaded row, so Load must have returned at least one row.
            Id = myDataTable.Rows(0).Item(NombreIdRegistro)
            OnFinGuardado()

            Me.Close()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Call ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Function Validacion() As Boolean
        Try
            Validacion = True

            ' In Visual Basic, = treats Nothing as equal to String.Empty, so an unset value also
            ' fails here.
            If IdsCursoAlumno = String.Empty Then
                Validacion = False
            End If

        Catch ex As Exception
            Validacion = False
            Call ControlErrores.Log(ex, Me)
        End Try
    End Function
End Class
