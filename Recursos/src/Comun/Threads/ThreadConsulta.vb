Imports System.Threading

Namespace Recursos.Comun.Threads

    ''' <summary>
    ''' Consulta en segundo plano de un procedimiento: al terminar enlaza la rejilla y lanza
    ''' FinBusqueda en el hilo del formulario.
    ''' </summary>
    Public Class ThreadConsulta

        ''' <summary>Todos los nombres de la consulta parada valen lo mismo.</summary>
        Public Enum EstadoThread
            Libre = 0
            Inactivo = 0
            NoEjecutandose = 0
            Parado = 0
            PreparadoParaEjecutar = 0
            sinEjecutar = 0
            Ejecutando = 1
        End Enum

        Public Event FinBusqueda(sender As Object, e As EventArgs)

        Private ReadOnly myFormulario As Form
        Private ReadOnly myProcedimiento As String
        Private myEstado As EstadoThread = EstadoThread.Libre

        ''' <summary>Resultado de la última consulta.</summary>
        Public Property DataTable As DataTable
        Public Property GestorParametros As GestorParametros
        ''' <summary>Rejilla que se enlaza al resultado.</summary>
        Public Property DataGridView As DataGridView
        ''' <summary>Formatea las columnas de la rejilla al enlazarla (ControlUX.CargaGrid).</summary>
        Public Property FormatearColumnas As Boolean
        ''' <summary>Botón deshabilitado mientras dura la consulta.</summary>
        Public Property Button As Button
        ''' <summary>Barra de progreso animada mientras dura la consulta.</summary>
        Public Property ToolStripProgressBar As ToolStripProgressBar
        ''' <summary>Etiqueta con el número de registros devueltos.</summary>
        Public Property ToolStripStatusLabel As ToolStripStatusLabel
        ''' <summary>Segundos de espera del comando (0 = los del proveedor).</summary>
        Public Property TiempoEspera As Integer

        Public ReadOnly Property Estado As EstadoThread
            Get
                Return myEstado
            End Get
        End Property

        Public Sub New(formulario As Form, procedimiento As String, tabla As DataTable)
            myFormulario = formulario
            myProcedimiento = procedimiento
            DataTable = tabla
        End Sub

        ''' <summary>Lanza la consulta si no hay otra en curso.</summary>
        Public Sub Ejecuta()
            If myEstado = EstadoThread.Ejecutando Then Exit Sub
            myEstado = EstadoThread.Ejecutando
            MarcaEjecucion(True)
            Dim hilo As New Thread(AddressOf Consulta)
            hilo.IsBackground = True
            hilo.Start()
        End Sub

        Private Sub Consulta()
            Dim resultado As DataTable = Nothing
            Dim fallo As Exception = Nothing
            Try
                resultado = Datos.Select(myProcedimiento, GestorParametros, TiempoEspera)
            Catch ex As Exception
                fallo = ex
            End Try
            Try
                myFormulario.BeginInvoke(New Action(Sub() Finaliza(resultado, fallo)))
            Catch ex As InvalidOperationException
                ' El formulario se cerró antes de terminar la consulta: no queda a quién avisar.
            End Try
        End Sub

        Private Sub Finaliza(resultado As DataTable, fallo As Exception)
            myEstado = EstadoThread.Libre
            MarcaEjecucion(False)
            If fallo IsNot Nothing Then
                ControlErrores.Log(fallo, myFormulario)
                Exit Sub
            End If

            DataTable = resultado
            If DataGridView IsNot Nothing Then ControlUX.CargaGrid(resultado, DataGridView, FormatearColumnas)
            If ToolStripStatusLabel IsNot Nothing Then ToolStripStatusLabel.Text = "Mostrando " & resultado.Rows.Count & " registro(s)"
            RaiseEvent FinBusqueda(Me, EventArgs.Empty)
        End Sub

        Private Sub MarcaEjecucion(ejecutando As Boolean)
            If Button IsNot Nothing Then Button.Enabled = Not ejecutando
            If ToolStripProgressBar IsNot Nothing Then ToolStripProgressBar.Style = If(ejecutando, ProgressBarStyle.Marquee, ProgressBarStyle.Blocks)
        End Sub

    End Class

End Namespace
