Imports System.ComponentModel
Imports Recursos.Comun.Datos

Namespace Recursos.Comun

    Partial Public Module ControlUX

        ''' <summary>
        ''' Base de todos los formularios: al cargar quita la hora a los selectores de fecha, pone los
        ''' iconos por su Tag y los textos de ayuda de ToolTipColeccion y deja que las rejillas lleguen en
        ''' Mono a sus últimas columnas (DesplazamientoSinOcultas); guarda los procedimientos del
        ''' registro y ofrece [Select]
        ''' (dentro de un formulario, Control.Select oculta la función del módulo Datos).
        ''' </summary>
        Public Class GalvaraForm
            Inherits Form

            ''' <summary>Se lanza al empezar la carga, antes que Load.</summary>
            Public Event BeforeLoad As EventHandler

            Private ReadOnly myToolTip As New ToolTip()
            Protected myInformacionInformes As New InformacionInformes()

#Region " Propiedades "
            ''' <summary>Parámetro de la clave en los procedimientos ("@IdXxx").</summary>
            Public Property NombreId As String
            ''' <summary>Columna de la clave en la tabla ("IdXxx").</summary>
            Public Property NombreIdRegistro As String
            Public Property ProcSelect As String
            Public Property ProcInsert As String
            Public Property ProcUpdate As String
            Public Property ProcDelete As String

            <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
            Public ReadOnly Property ToolTipColeccion As New List(Of ToolTipRow)

            <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
            Public ReadOnly Property InformacionInformes As InformacionInformes
                Get
                    Return myInformacionInformes
                End Get
            End Property
#End Region

#Region " Carga "
            Protected Overrides Sub OnLoad(e As EventArgs)
                RaiseEvent BeforeLoad(Me, e)
                Try
                    ' Un selector de fecha (no de hora) guarda un día, no la hora en que se creó.
                    For Each selector As DateTimePicker In ControlesDe(Of DateTimePicker)(Me).Where(Function(s) s.Format <> DateTimePickerFormat.Time AndAlso
                                                                                                   Not (s.Format = DateTimePickerFormat.Custom AndAlso If(s.CustomFormat, "").ToUpper().Contains("H")))
                        selector.Value = selector.Value.Date
                    Next
                    CargaIconos(Me)
                    ControlesDe(Of DataGridView)(Me).ForEach(AddressOf DesplazamientoSinOcultas)
                    For Each fila As ToolTipRow In ToolTipColeccion.Where(Function(f) f.Control IsNot Nothing)
                        myToolTip.SetToolTip(fila.Control, fila.Texto)
                    Next
                    Inicializar()
                Catch ex As Exception
                    ControlErrores.Log(ex, Me)
                End Try
                MyBase.OnLoad(e)
            End Sub

            ''' <summary>
            ''' Preparación propia de cada base, tras los iconos y antes del evento Load.
            ''' </summary>
            Friend Overridable Sub Inicializar()
            End Sub

            Protected Overrides Sub Dispose(disposing As Boolean)
                If disposing Then myToolTip.Dispose()
                MyBase.Dispose(disposing)
            End Sub
#End Region

#Region " Consultas "
            Protected Overloads Function [Select](proc As String, ParamArray nombreValor() As Object) As DataTable
                Return Datos.Select(proc, nombreValor)
            End Function

            Protected Overloads Function [Select](proc As String, parametros As GestorParametros) As DataTable
                Return Datos.Select(proc, parametros)
            End Function
#End Region

        End Class

    End Module

End Namespace
