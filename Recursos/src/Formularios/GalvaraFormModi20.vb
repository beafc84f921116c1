Imports System.ComponentModel
Imports Recursos.Comun.Datos

Namespace Recursos.Comun

    Partial Public Module ControlUX

        ''' <summary>
        ''' Formulario de modificación por plantilla. Al cargar: PreInicializacion, lectura del
        ''' registro (ProcSelect con NombreId = Id; con Id 0 la tabla llega vacía pero con sus
        ''' columnas), CargarDatos, CargarControles, relleno de los controles por su NombreCampo
        ''' (AutoCubrir) y PostInicializacion. Al guardar: ValidarDatos, confirmación, enlaces de
        ''' los controles (AutoGuardar) y de la clave, GuardarDatos, ProcInsert/ProcUpdate, Id del
        ''' registro guardado, GuardarOtrosDatos y FinGuardado.
        ''' </summary>
        Public Class GalvaraFormModi20
            Inherits GalvaraFormModi

            ''' <summary>Registro del formulario.</summary>
            Protected myDataTable As DataTable
            ''' <summary>Imagen de opciones; los diseñadores llaman a su BeginInit/EndInit.</summary>
            Protected myPictureBoxOpciones As New PictureBox()

#Region " Propiedades "
            <DefaultValue(True)>
            Public Property AutoCubrir As Boolean = True
            <DefaultValue(True)>
            Public Property AutoGuardar As Boolean = True
            Public Property TipoAccesoDatos As TipoAccesoDatosFormulario = GLOBAL_TipoAccesoDatosFormulario
            ''' <summary>Pide confirmación (PreguntaGuardar) antes de guardar.</summary>
            Public Property PreguntarAlGuardar As Boolean = True

            Public ReadOnly Property PreguntaGuardar As String
                Get
                    Return "¿Confirma que desea guardar los datos?"
                End Get
            End Property

            Public ReadOnly Property DataTable As DataTable
                Get
                    Return myDataTable
                End Get
            End Property

            ''' <summary>Cómo se abrió: un alta lo sigue siendo después de guardarse con su Id nuevo.</summary>
            Public ReadOnly Property TipoApertura As TipoAperturaFormularioModificacion
                Get
                    If myTipoApertura.HasValue Then Return myTipoApertura.Value
                    If Id = 0 Then Return TipoAperturaFormularioModificacion.Alta
                    Return If(ModoVer, TipoAperturaFormularioModificacion.Consulta, TipoAperturaFormularioModificacion.Modificacion)
                End Get
            End Property
            Private myTipoApertura As TipoAperturaFormularioModificacion?
#End Region

#Region " Métodos para sobrescribir "
            Public Overridable Sub PreInicializacion()
            End Sub

            ''' <summary>
            ''' Tabla del formulario: la base devuelve el registro leído; una tabla sin columnas
            ''' deja el registro como está.
            ''' </summary>
            Public Overridable Function CargarDatos() As DataTable
                Return myDataTable
            End Function

            Public Overridable Sub CargarControles()
            End Sub

            Public Overridable Sub PostInicializacion()
            End Sub

            Public Overridable Function ValidarDatos() As Boolean
                Return True
            End Function

            ''' <summary>
            ''' Enlaces y parámetros propios, añadidos tras los de los controles.
            ''' </summary>
            Public Overridable Sub GuardarDatos(ByRef enlaces As GestorEnlaces)
            End Sub

            Public Overridable Sub GuardarOtrosDatos()
            End Sub

            ''' <summary>
            ''' Vacía los controles enlazados a campos del registro.
            ''' </summary>
            Public Overridable Sub BorrarDatos()
                For Each control As LabelBase In ControlesEnlazados()
                    PonerValor(DBNull.Value, control)
                Next
            End Sub
#End Region

#Region " Plantilla "
            Friend Overrides Sub Inicializar()
                myTipoApertura = TipoApertura
                PreInicializacion()
                If TipoAccesoDatos = TipoAccesoDatosFormulario.SinAcceso OrElse String.IsNullOrEmpty(ProcSelect) Then
                    myDataTable = New DataTable()
                Else
                    myDataTable = Datos.Select(ProcSelect, NombreId, Id)
                End If
                Dim tabla As DataTable = CargarDatos()
                If tabla IsNot Nothing AndAlso tabla.Columns.Count > 0 Then myDataTable = tabla
                ' Las listas se llenan antes de poner en ellas los valores del registro.
                CargarControles()
                If AutoCubrir AndAlso myDataTable.Rows.Count > 0 Then
                    Dim registro As DataRow = myDataTable.Rows(0)
                    For Each control As LabelBase In ControlesEnlazados().Where(Function(c) c.AutoCubrir AndAlso myDataTable.Columns.Contains(c.NombreCampo))
                        Dim buscador As LabelBuscar = TryCast(control, LabelBuscar)
                        If buscador IsNot Nothing AndAlso myDataTable.Columns.Contains(If(buscador.NombreCampoMostrar, "")) Then
                            PonerValor(registro(control.NombreCampo), registro(buscador.NombreCampoMostrar), buscador)
                        Else
                            PonerValor(registro(control.NombreCampo), control)
                        End If
                    Next
                End If
                PostInicializacion()
            End Sub

            Friend Overrides Sub Guardar()
                If ModoVer OrElse Not ValidarDatos() Then Exit Sub
                If PreguntarAlGuardar AndAlso MessageBox.Show(PreguntaGuardar, "Confirmación", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
                Try
                    Cursor = Cursors.WaitCursor
                    Dim enlaces As New GestorEnlaces(myDataTable) With {.ProcedimientoInsert = ProcInsert, .ProcedimientoUpdate = ProcUpdate, .RellenarPrimerRegistro = True}
                    enlaces.Add(NombreIdRegistro, NombreId, True)
                    If AutoGuardar Then
                        For Each control As LabelBase In ControlesDe(Of LabelBase)(Me).Where(Function(c) c.AutoGuardar AndAlso Not String.IsNullOrEmpty(c.NombreParametro) AndAlso
                                                                                   Not String.Equals(c.NombreParametro, NombreId, StringComparison.OrdinalIgnoreCase))
                            enlaces.Add(If(control.NombreCampo, ""), control.NombreParametro).Valor = ValorControl(control)
                        Next
                    End If
                    GuardarDatos(enlaces)
                    ' Sin procedimientos de guardado (el formulario guarda sus propios datos) no se toca la tabla.
                    If Not String.IsNullOrEmpty(ProcInsert) OrElse Not String.IsNullOrEmpty(ProcUpdate) Then
                        enlaces.Actualiza()
                        If myDataTable.Rows.Count > 0 AndAlso myDataTable.Columns.Contains(NombreIdRegistro) Then Id = CInt(IsNull(myDataTable.Rows(0)(NombreIdRegistro), 0))
                    End If
                    GuardarOtrosDatos()
                    OnFinGuardado()
                    DialogResult = DialogResult.OK
                    Close()
                Catch ex As Exception
                    ControlErrores.Log(ex, Me)
                Finally
                    Cursor = Cursors.Default
                End Try
            End Sub

            ''' <summary>
            ''' Controles con etiqueta que tienen campo del registro.
            ''' </summary>
            Private Function ControlesEnlazados() As IEnumerable(Of LabelBase)
                Return ControlesDe(Of LabelBase)(Me).Where(Function(c) Not String.IsNullOrEmpty(c.NombreCampo))
            End Function
#End Region

        End Class

        ''' <summary>
        ''' Nombre antiguo de GalvaraFormModi20.
        ''' </summary>
        Public Class IntecoFormModi20
            Inherits GalvaraFormModi20
        End Class

    End Module

End Namespace
