''' <summary>
''' A grid list form whose toolbar buttons are wired through their Tag, whose year filter defaults
''' to the current year, and whose two lookup filters are linked to other list forms. Every standard
''' action opens a new GestionBonosModiForm. The column headers are drawn in two levels.
''' CellPainting draws each column caption in the middle third of the 50-pixel header. The grid's
''' Paint handler then draws three group captions, Cliente, Curso bonificado and Curso regalo, in
''' the top third, each spanning a fixed range of columns.
''' </summary>
Public Class GestionBonosForm

#Region "Sobrecarga Funciones Base"

    Public Overrides Sub PreInicializacion()

        'Formateo del Grid
        Recursos.Comun.ControlUX.FormatoRapidoGrid(uxgrd, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.Automatic)

    End Sub

    Public Overrides Sub EstablecerManejadoresAcciones()
        ' The base call runs first, so any Tag the base gives these buttons is overwritten by the
        ' handler delegates set below.
        MyBase.EstablecerManejadoresAcciones()

        Me.uxToolStripButtonNuevo.Tag = New EventHandler(AddressOf Nuevo)
        Me.uxToolStripButtonVer.Tag = New EventHandler(AddressOf Ver)
        Me.uxToolStripButtonModificar.Tag = New EventHandler(AddressOf Modificar)
        Me.uxToolStripButtonEliminar.Tag = New EventHandler(AddressOf Eliminar)
        Me.uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)
        Me.uxToolStripButtonFiltrar.Tag = New EventHandler(AddressOf Filtrar)
        Me.uxToolStripButtonBuscar.Tag = New EventHandler(AddressOf Buscar)

    End Sub

    Public Overrides Sub PostInicializacion()

        ' The year comes from the local clock, so the filter starts on the calendar year when the
        ' form opens.
        uxfltAnualidad.Valor = Today.Year

    End Sub


    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As Recursos.Comun.ControlUX.TipoAccionEstandarFormulario) As Recursos.Comun.ControlUX.GalvaraFormModi20

        ' A fresh modification form is created on each call, and tipoAccion does not change which
        ' form is returned.
        Dim frmModi As New GestionBonosModiForm()

        Return frmModi

    End Function

    ''' <summary>
    ''' No parameters or filter text are added here, so both ByRef arguments come back as they were
    ''' passed.
    ''' </summary>
    Public Overrides Sub CogeInformacionFiltros(ByRef parametros As Recursos.Comun.Datos.GestorParametros, ByRef cadenaFiltrado As String)

    End Sub

    Public Overrides Function CargarDatos(ByVal id As Object) As Object


        ' Nothing is returned for every id, and ComprobacionEliminar below allows every deletion.
        Return Nothing

    End Function

    Public Overrides Sub DespuesCargarDatos()


    End Sub

    Public Overrides Function ComprobacionEliminar() As Boolean


        Return True

    End Function

    Public Overrides Sub EliminarPersonalizado(ByVal id As Integer)


    End Sub

#End Region

    Private Sub uxfndAccionFormativa_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfltAccionFormativa.ClickBoton
        Try

            Dim frmAccionFormativa As New AccionesFormativasForm()
            ' Each button click links a newly created lookup form to the filter.
            uxfltAccionFormativa.ControlEnlazado = frmAccionFormativa

        Catch ex As Exception

            Recursos.Comun.ControlErrores.Log(ex, Me)

        End Try
    End Sub

    Private Sub uxfndAccionFormativa_DatosNecesitados(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfltAccionFormativa.DatosNecesitados
        Try

            ' Loading is left to the filter control itself, and any exception is logged with this
            ' form as context and is not rethrown.
            uxfltAccionFormativa.CargaDatos()

        Catch ex As Exception

            Recursos.Comun.ControlErrores.Log(ex, Me)

        End Try
    End Sub

    Private Sub uxfltCliente_ClickBoton(ByVal sender As Object, ByVal e As EventArgs) Handles uxfltCliente.ClickBoton

        Try

            Dim frm As New ClientesForm
            uxfltCliente.ControlEnlazado = frm

        Catch ex As Exception

            Recursos.Comun.ControlErrores.Log(ex, Me)

        End Try
    End Sub

    Private Sub uxfltCliente_DatosNecesitados(ByVal sender As Object, ByVal e As EventArgs) Handles uxfltCliente.DatosNecesitados
        Try

            uxfltCliente.CargaDatos()

        Catch ex As Exception

            Recursos.Comun.ControlErrores.Log(ex, Me)

        End Try
    End Sub


#Region "Painting de la cabecera"


    Private Sub uxgrd_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles uxgrd.Paint

        ' Cambiamos el tamaño de las cabeceras
        uxgrd.ColumnHeadersHeight = 50
        uxgrd.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.EnableResizing

        ' Alineación a la izquierda el texto de las cabeceras
        uxgrd.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft

        ' Pintamos el literal del grupo de columnas
        Using StrFmt As New StringFormat, backBrush As New SolidBrush(uxgrd.ColumnHeadersDefaultCellStyle.BackColor), foreBrush As New SolidBrush(uxgrd.ColumnHeadersDefaultCellStyle.ForeColor)
            StrFmt.Alignment = StringAlignment.Center
            StrFmt.LineAlignment = StringAlignment.Center
            ' A group covers every column from index1 through index2. If index2 were lower than
            ' index1, the loop would not run and the band would cover only the first column.
            Dim index1, index2 As Integer
            index1 = uxColumnRazonSocial.Index
            index2 = uxColumnEmailCliente.Index

            ' Row -1 asks for the header cell. GetCellDisplayRectangle returns an empty rectangle
            ' when that column is not displayed.
            Dim Rect As Rectangle = uxgrd.GetCellDisplayRectangle(index1, -1, True)
            ' The 1-pixel inset here and the 3-pixel trim on the width keep the header borders
            ' visible around the band.
            Rect.X += 1
            Rect.Y += 1

            For i As Integer = index1 + 1 To index2
                ' Hidden columns add no width. For example, visible widths of 100, 80 and 120 give
                ' 300 - 3 = 297 pixels.
                If uxgrd.Columns(i).Visible Then Rect.Width += uxgrd.GetCellDisplayRectangle(i, -1, True).Width
            Next
            Rect.Width -= 3
            ' "/" gives a Double that is rounded on assignment. A 50-pixel header gives 17 - 3 = 14
            ' pixels here, as for the other two bands.
            Rect.Height = (Rect.Height / 3) - 3

            'Pintamos el recuadro
            e.Graphics.FillRectangle(backBrush, Rect)
            'Pintamos el literal del grupo de columnas
            e.Graphics.DrawString("Cliente", uxgrd.ColumnHeadersDefaultCellStyle.Font, foreBrush, Rect, StrFmt)


            ''Segundo grupo
            index1 = uxColumnCodigoCompletoCursoBonificado.Index
            index2 = uxColumnFechaFinCursoBonificado.Index
            ' The same steps as for the first group, over the bonus course columns.
            Rect = uxgrd.GetCellDisplayRectangle(index1, -1, True)
            Rect.X += 1
            Rect.Y += 1


            For i As Integer = index1 + 1 To index2
                If uxgrd.Columns(i).Visible Then Rect.Width += uxgrd.GetCellDisplayRectangle(i, -1, True).Width
            Next
            Rect.Width -= 3

            Rect.Height = (Rect.Height / 3) - 3

            'Pintamos el recuadro
            e.Graphics.FillRectangle(backBrush, Rect)
            'Pintamos el literal del grupo de columnas
            e.Graphics.DrawString("Curso bonificado", uxgrd.ColumnHeadersDefaultCellStyle.Font, foreBrush, Rect, StrFmt)


            'terecer cabecera
            index1 = uxColumnCodigoCursoRegalo.Index
            index2 = uxColumnEmailAlumno.Index
            ' The same steps again, over the gift course columns.
            Rect = uxgrd.GetCellDisplayRectangle(index1, -1, True)
            Rect.X += 1
            Rect.Y += 1


            For i As Integer = index1 + 1 To index2
                If uxgrd.Columns(i).Visible Then Rect.Width += uxgrd.GetCellDisplayRectangle(i, -1, True).Width
            Next
            Rect.Width -= 3

            Rect.Height = (Rect.Height / 3) - 3

            'Pintamos el recuadro
            e.Graphics.FillRectangle(backBrush, Rect)
            'Pintamos el literal del grupo de columnas
            e.Graphics.DrawString("Curso regalo", uxgrd.ColumnHeadersDefaultCellStyle.Font, foreBrush, Rect, StrFmt)
        End Using

    End Sub
    Private Sub uxgrd_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs) Handles uxgrd.CellPainting

        ' Repintamos el área que corresponde con las cabeceras de nivel superior 
        If e.RowIndex = -1 AndAlso e.ColumnIndex > -1 Then
            e.PaintBackground(e.CellBounds, False)
            Dim r2 As Rectangle = e.CellBounds
            ' With a 50-pixel header, CInt(50 / 3) = 17. The caption is drawn in Y 17 to 34, which
            ' leaves the top 17 pixels for the group band drawn in uxgrd_Paint.
            r2.Y += CInt(e.CellBounds.Height / 3)
            r2.Height = CInt(e.CellBounds.Height / 3)
            e.PaintContent(r2)
            ' Handled stops the default header painting, which would otherwise draw the caption
            ' over the group band's area.
            e.Handled = True
        End If

    End Sub

#End Region

End Class
