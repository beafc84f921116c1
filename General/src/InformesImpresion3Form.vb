Imports Recursos.Comun.ControlUX

''' <summary>
''' Impresión de informes de unos elementos: a la izquierda la rejilla de elementos que da el
''' llamador, a la derecha los informes de su origen de impresión (up_Informes_Select) de los
''' elementos seleccionados, que se ven o se imprimen con el visualizador.
''' </summary>
Public Class InformesImpresion3Form
    Inherits GalvaraForm

    Private ReadOnly uxSplitContainer As New SplitContainer With {.Dock = DockStyle.Fill, .SplitterDistance = 260}
    Private ReadOnly uxgrdInformes As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AutoGenerateColumns = False, _
        .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
    Private ReadOnly uxchkPersonalizados As New CheckBox With {.Text = "Informes personalizados", .Dock = DockStyle.Bottom}
    Private myDataGridView As DataGridView

    Public Sub New()
        Dim barra As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden}
        barra.Items.Add(New ToolStripButton("Ver", Nothing, Sub() AbreInforme(False)))
        barra.Items.Add(New ToolStripButton("Imprimir", Nothing, Sub() AbreInforme(True)))
        uxgrdInformes.Columns.Add(New DataGridViewTextBoxColumn With {.HeaderText = "Informe", .DataPropertyName = "Nombre"})
        uxSplitContainer.Panel2.Controls.AddRange(New Control() {uxgrdInformes, barra, uxchkPersonalizados})
        Controls.Add(uxSplitContainer)
        AddHandler uxchkPersonalizados.CheckedChanged, AddressOf CargaInformes
        Text = "Impresión de informes"
        Tag = "Imprimir16"
        ClientSize = New Size(700, 450)
        StartPosition = FormStartPosition.CenterScreen
    End Sub

#Region "Propiedades"

    ''' <summary>Rejilla con los elementos (filas de DataTableElementosOrigen) entre los que se elige.</summary>
    Public Property DataGridView As DataGridView
        Get
            Return myDataGridView
        End Get
        Set(ByVal value As DataGridView)
            myDataGridView = value
            value.Dock = DockStyle.Fill
            value.ReadOnly = True
            value.AllowUserToAddRows = False
            value.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            uxSplitContainer.Panel1.Controls.Add(value)
            AddHandler value.SelectionChanged, AddressOf CargaInformes
        End Set
    End Property

    ''' <summary>Origen de impresión y columna id de los elementos.</summary>
    Public Property ImpresionInformes As Recursos.ImpresionInformes2.ImpresionInformes2

    Public Property MostrarOpcionesInformesPersonalizados As Boolean
        Get
            Return uxchkPersonalizados.Visible
        End Get
        Set(ByVal value As Boolean)
            uxchkPersonalizados.Visible = value
        End Set
    End Property

#End Region

    Private Sub InformesImpresion3Form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        CargaInformes(sender, e)
    End Sub

    ''' <summary>Carga los informes del origen para los elementos seleccionados.</summary>
    Private Sub CargaInformes(ByVal sender As Object, ByVal e As EventArgs)
        If ImpresionInformes Is Nothing OrElse Not IsHandleCreated Then Exit Sub
        Try
            uxgrdInformes.DataSource = Recursos.Comun.Datos.Select("up_Informes_Select", "@IdOrigenImpresion", CInt(ImpresionInformes.IdOrigenImpresion), _
                "@IdsElemento", CreaListaEnteros(myDataGridView, ImpresionInformes.CampoId, ",", True), "@Personalizado", uxchkPersonalizados.Checked)
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>Abre el archivo del informe elegido (en la carpeta Informes si no es una ruta completa).</summary>
    Private Sub AbreInforme(ByVal imprimir As Boolean)
        Try
            Dim informe As DataRow = CogeRegistroActual(uxgrdInformes)
            If informe Is Nothing Then
                MsgBox("Seleccione un informe.", MsgBoxStyle.Information, Text)
                Exit Sub
            End If
            With New VisualizadorForm
                .Ruta = IO.Path.Combine(Recursos.Declaraciones.GLOBAL_Ruta, "Informes", CStr(informe("Archivo")))
                .Imprimir = imprimir
                .MdiParent = MdiParent
                .Show()
            End With
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

End Class
