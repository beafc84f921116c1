Imports System.ComponentModel
Imports Recursos.Comun.Datos

Namespace Recursos.Comun

    Partial Public Module ControlUX

        ''' <summary>
        ''' Base de los formularios de búsqueda. El subformulario consulta y abre sus formularios de
        ''' modificación; la base lleva la cuenta de los registros abiertos (ColeccionIds) y el modo
        ''' selección: abierto como buscador, doble clic o Intro en la rejilla elige el registro y
        ''' cierra el formulario con OK.
        ''' </summary>
        Public Class GalvaraFormBusqueda
            Inherits GalvaraForm
            Implements IRegistroSeleccionable

            Private ReadOnly myColeccionIds As New ColeccionIds()
            Private myRegistroSeleccionado As DataRow
            Private myRegistrosSeleccionados As DataTable
            Private WithEvents myRejillaSeleccion As DataGridView

            Protected myInformacionArchivos As New InformacionArchivos()
            Private ReadOnly myInformacionAvisos As New InformacionAvisos()
            Private ReadOnly myInformacionCriterios As New InformacionCriterios()
            Private ReadOnly myInformacionNotificaciones As New InformacionNotificaciones()
            Private ReadOnly myInformacionObservaciones As New InformacionObservaciones()
            Private ReadOnly myInformacionPunteos As New InformacionPunteos()

#Region " Propiedades "
            ''' <summary>Rejilla de resultados.</summary>
            Public Property GridPrincipal As DataGridView
            ''' <summary>Rejilla de la que se elige en modo selección (si no, GridPrincipal).</summary>
            Public Property GridModoSeleccion As DataGridView
            Public Property GroupBoxFiltros As GroupBox
            Public Property ToolStripContainer As ToolStripContainer
            Public Property NombreMostrarModoSeleccion As String
            ''' <summary>Columna del id elegido en modo selección (si no, NombreIdRegistro).</summary>
            Public Property NombreValorModoSeleccion As String

            ''' <summary>Abierto como buscador para elegir un registro.</summary>
            Public Property ModoSeleccion As Boolean Implements IRegistroSeleccionable.ModoSeleccion

            Public ReadOnly Property RegistroSeleccionado As DataRow Implements IRegistroSeleccionable.RegistroSeleccionado
                Get
                    Return myRegistroSeleccionado
                End Get
            End Property

            ''' <summary>Id del registro elegido; 0 si no se eligió ninguno.</summary>
            Public ReadOnly Property IdRegistroSeleccionado As Integer
                Get
                    If myRegistroSeleccionado Is Nothing Then Return 0
                    Return CInt(IsNull(myRegistroSeleccionado(If(NombreValorModoSeleccion, NombreIdRegistro)), 0))
                End Get
            End Property

            ''' <summary>Registros seleccionados en la rejilla al elegir.</summary>
            Public ReadOnly Property RegistrosSeleccionadosDataTable As DataTable
                Get
                    Return myRegistrosSeleccionados
                End Get
            End Property

            ''' <summary>Ids de los registros abiertos en formularios de modificación.</summary>
            Public ReadOnly Property ColeccionIds As ColeccionIds
                Get
                    Return myColeccionIds
                End Get
            End Property

            <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
            Public ReadOnly Property InformacionArchivos As InformacionArchivos
                Get
                    Return myInformacionArchivos
                End Get
            End Property

            <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
            Public ReadOnly Property InformacionAvisos As InformacionAvisos
                Get
                    Return myInformacionAvisos
                End Get
            End Property

            <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
            Public ReadOnly Property InformacionCriterios As InformacionCriterios
                Get
                    Return myInformacionCriterios
                End Get
            End Property

            <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
            Public ReadOnly Property InformacionNotificaciones As InformacionNotificaciones
                Get
                    Return myInformacionNotificaciones
                End Get
            End Property

            <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
            Public ReadOnly Property InformacionObservaciones As InformacionObservaciones
                Get
                    Return myInformacionObservaciones
                End Get
            End Property

            <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
            Public ReadOnly Property InformacionPunteos As InformacionPunteos
                Get
                    Return myInformacionPunteos
                End Get
            End Property
#End Region

#Region " Métodos para sobrescribir "
            ''' <summary>Actualiza el número de registros mostrado.</summary>
            Public Overridable Sub ActualizaContador()
            End Sub

            ''' <summary>Vuelve a consultar un registro y lo actualiza (o añade) en la rejilla.</summary>
            Public Overridable Sub ActualizaGrid(ByRef id As Integer)
            End Sub

            ''' <summary>La consulta de la rejilla ha terminado.</summary>
            Public Overridable Sub ThreadConsulta_FinBusqueda(sender As Object, e As EventArgs)
            End Sub
#End Region

#Region " Utilidades para los subformularios "
            ''' <summary>
            ''' Muestra u oculta los filtros; la rejilla ocupa su sitio y mantiene su borde inferior.
            ''' </summary>
            Protected Sub AlternarFiltros(filtros As GroupBox, grid As DataGridView, otroControl As Object)
                Dim mostrados As Boolean = grid.Top > filtros.Top
                Dim arriba As Integer = If(mostrados, filtros.Top, filtros.Bottom + 6)
                filtros.Visible = Not mostrados
                grid.SetBounds(grid.Left, arriba, grid.Width, grid.Bottom - arriba)
            End Sub

            ''' <summary>
            ''' Avisa y devuelve True si el registro está abierto en un formulario de modificación.
            ''' </summary>
            Protected Function AvisoEnUso(mensaje As String, fila As DataRow, Optional columnaId As String = Nothing, Optional nombreFormulario As String = "") As Boolean
                If Not myColeccionIds.Contains(fila(If(columnaId, NombreIdRegistro)), nombreFormulario) Then Return False
                MsgBox(mensaje, MsgBoxStyle.Information, "Atención")
                Return True
            End Function

            ''' <summary>
            ''' Registros seleccionados de la rejilla, en una tabla vacía si no hay ninguno (ControlUX devuelve
            ''' Nothing).
            ''' </summary>
            Protected Function CogeDataTableRegistrosSeleccionados(grid As DataGridView) As DataTable
                Return If(ControlUX.CogeDataTableRegistrosSeleccionados(grid), TablaGrid(grid)?.Clone())
            End Function

            ''' <summary>
            ''' Última preparación, tras quitar los botones del modo: iconos y barras sin botones ocultas.
            ''' </summary>
            Protected Sub InicializaFormulario(formulario As Form, Optional version As VersionFormulario = VersionFormulario.Normal)
                CargaIconos(formulario)
                For Each barra As ToolStrip In ControlesDe(Of ToolStrip)(formulario).Where(Function(b) Not TypeOf b Is StatusStrip AndAlso Not TypeOf b Is MenuStrip)
                    If barra.Items.Cast(Of ToolStripItem)().All(Function(elemento) TypeOf elemento Is ToolStripSeparator) Then barra.Visible = False
                Next
            End Sub

            Protected Sub ModiForm_FinGuardado_Nuevo(sender As Object, e As EventArgs)
                ActualizaGrid(CType(sender, GalvaraFormModi).Id)
            End Sub

            Protected Sub ModiForm_FinGuardado_Modi(sender As Object, e As EventArgs)
                ActualizaGrid(CType(sender, GalvaraFormModi).Id)
            End Sub

            Protected Sub ModiForm_FormClosed(sender As Object, e As FormClosedEventArgs)
                Dim formulario As GalvaraFormModi = CType(sender, GalvaraFormModi)
                myColeccionIds.Remove(formulario.Id, formulario.Name)
            End Sub
#End Region

#Region " Modo selección "
            Friend Overrides Sub Inicializar()
                myRejillaSeleccion = If(GridModoSeleccion, GridPrincipal)
            End Sub

            ''' <summary>Doble clic o Intro en una fila de la rejilla.</summary>
            Friend Overridable Sub FilaElegida()
                If ModoSeleccion Then SeleccionarRegistro()
            End Sub

            Friend Overridable Sub TeclaEnRejilla(e As KeyEventArgs)
                If e.KeyCode <> Keys.Enter Then Exit Sub
                e.Handled = True
                FilaElegida()
            End Sub

            Private Sub SeleccionarRegistro()
                myRegistroSeleccionado = CogeRegistroActual(myRejillaSeleccion)
                If myRegistroSeleccionado Is Nothing Then Exit Sub
                myRegistrosSeleccionados = CogeDataTableRegistrosSeleccionados(myRejillaSeleccion)
                DialogResult = DialogResult.OK
                If Not Modal Then Close()
            End Sub

            Private Sub myRejillaSeleccion_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles myRejillaSeleccion.CellDoubleClick
                If e.RowIndex >= 0 Then FilaElegida()
            End Sub

            Private Sub myRejillaSeleccion_KeyDown(sender As Object, e As KeyEventArgs) Handles myRejillaSeleccion.KeyDown
                TeclaEnRejilla(e)
            End Sub
#End Region

        End Class

    End Module

End Namespace
