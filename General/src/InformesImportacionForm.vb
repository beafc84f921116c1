Imports System.Reflection
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.Impresiones
Imports Recursos.ModuloArchivos

''' <summary>
''' Importaciones de un origen de impresión (up_InformesImportacion_Select). Importar guarda el
''' archivo elegido en el módulo de archivos, del propietario dado, y llama al método de la
''' importación (Clase, Metodo) con un GestorDocumentos del propietario y del archivo. La columna
''' Plantilla copia la plantilla de la importación (carpeta Listados) donde elija el usuario.
''' </summary>
Public Class InformesImportacionForm
    Inherits GalvaraForm

    Private WithEvents uxgrd As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AutoGenerateColumns = False, _
        .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
    ''' <summary>
    ''' Hidden until MostrarColumnaDescargaPlantillaDocumento is set to True.
    ''' </summary>
    Private ReadOnly uxColumnPlantilla As New DataGridViewButtonColumn With {.HeaderText = "Plantilla", .Text = "Descargar", .UseColumnTextForButtonValue = True, .Visible = False}

    ''' <summary>
    ''' IdOrigenImpresion is read when the form loads, so it must be set before the form is shown;
    ''' the owner ids are read on each import.
    ''' </summary>
    Public Property IdOrigenImpresion As Integer
    Public Property IdTipoPropietario As Integer
    Public Property IdPropietario As Integer

    Public Property MostrarColumnaDescargaPlantillaDocumento As Boolean
        Get
            Return uxColumnPlantilla.Visible
        End Get
        Set(ByVal value As Boolean)
            uxColumnPlantilla.Visible = value
        End Set
    End Property

    Public Sub New()
        Dim barra As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden}
        barra.Items.Add(New ToolStripButton("Importar", Nothing, AddressOf Importar))
        uxgrd.Columns.Add(New DataGridViewTextBoxColumn With {.HeaderText = "Importación", .DataPropertyName = "Nombre"})
        uxgrd.Columns.Add(New DataGridViewTextBoxColumn With {.HeaderText = "Descripción", .DataPropertyName = "Descripcion"})
        uxgrd.Columns.Add(uxColumnPlantilla)
        ' The grid comes first in the collection, so it docks last and fills the space the tool
        ' strip leaves at the top.
        Controls.AddRange(New Control() {uxgrd, barra})
        Tag = "Excel16"
        ClientSize = New Size(600, 300)
        StartPosition = FormStartPosition.CenterScreen
    End Sub

    Private Sub InformesImportacionForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try
            ' On failure the error is logged and the grid stays empty.
            uxgrd.DataSource = Recursos.Comun.Datos.Select("up_InformesImportacion_Select", "@IdOrigenImpresion", IdOrigenImpresion)
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub Importar(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim importacion As DataRow = CogeRegistroActual(uxgrd)
            If importacion Is Nothing Then
                MsgBox("Seleccione una importación.", MsgBoxStyle.Information, Text)
                Exit Sub
            End If
            Using dialogo As New OpenFileDialog With {.Title = CStr(importacion("Nombre"))}
                If dialogo.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
                Dim archivo As Archivo = Archivo.DesdeRuta(dialogo.FileName)
                archivo.IdTipoPropietario = IdTipoPropietario
                archivo.IdPropietario = IdPropietario
                ' The chosen file is stored in the database under the given owner before the
                ' import runs, and it stays there even if the import then fails.
                archivo.ModoGuardado = TipoModoGuardado.ConexionBD
                Call New GestorArchivos2().CrearArchivo(archivo)
                ' The import works on the file at its original path, not on the stored copy.
                Dim gestor As New GestorDocumentos With {.Id = IdPropietario, .Ruta = dialogo.FileName}
                ' Clase must be a type name that Type.GetType can resolve (passing True makes it
                ' throw otherwise), and Metodo must be a method taking one GestorDocumentos ByRef.
                Dim metodo As MethodInfo = Type.GetType(CStr(importacion("Clase")), True).GetMethod(CStr(importacion("Metodo")), {GetType(GestorDocumentos).MakeByRefType()})
                ' The Nothing target makes this a call to a Shared method; any exception it raises
                ' arrives wrapped in a TargetInvocationException and is logged.
                metodo.Invoke(Nothing, New Object() {gestor})
            End Using
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxgrd_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles uxgrd.CellContentClick
        ' Header clicks have RowIndex -1, and clicks in any other column are ignored.
        If e.RowIndex < 0 OrElse uxgrd.Columns(e.ColumnIndex) IsNot uxColumnPlantilla Then Exit Sub
        Try
            ' PlantillaDocumento serves both as the suggested save name and as the file name
            ' looked up in the Listados folder under GLOBAL_Ruta.
            Dim plantilla As String = CStr(CType(uxgrd.Rows(e.RowIndex).DataBoundItem, DataRowView)("PlantillaDocumento"))
            Using dialogo As New SaveFileDialog With {.FileName = plantilla}
                If dialogo.ShowDialog(Me) = DialogResult.OK Then
                    ' Overwriting is allowed because the save dialog already asks before replacing
                    ' an existing file, since its overwrite prompt is on by default.
                    IO.File.Copy(IO.Path.Combine(Recursos.Declaraciones.GLOBAL_Ruta, "Listados", plantilla), dialogo.FileName, True)
                End If
            End Using
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

End Class
