' Opens the student list template workbook in a new, visible Excel instance through late-bound COM
' automation and leaves it for the user.
Imports RecursosGalvara.Recursos.WebForm.WebForm
Imports RecursosGalvara.Recursos.Comun.Traduccion
Imports RecursosGalvara.Recursos.Comun.Procesos

Namespace ComunFE

    Partial Public Class Office

#Region "AplicacionesOffice"

#Region "Storing Information (Word, Excel)"

        Public Shared Sub GenerarExcelAlumnos()
            Dim applExcel As Object
            Dim wkBook As Object

            ' Late binding needs no Excel interop reference but fails at run time if Excel is not
            ' installed.
            applExcel = CreateObject("Excel.Application")

            applExcel.SheetsInNewWorkbook = 1
            ' GLOBAL_Ruta must already hold the base folder, because the template is resolved
            ' under its Listados subfolder.
            applExcel.Workbooks.Open(Recursos.Declaraciones.GLOBAL_Ruta & "\Listados\PlantillaAlumnos.xls")

            applExcel.Visible = True

            ' No Quit is called, so Excel stays open for the user after the reference is dropped.
            applExcel = Nothing
            wkBook = Nothing
        End Sub

#End Region

#End Region

    End Class

End Namespace
