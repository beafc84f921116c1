''' <summary>
''' Lista de la facturación (menú Facturación), solo de consulta: nada en el programa nombra sus
''' procedimientos, así que lista up_fe_Facturacion_Select con las columnas que devuelva.
''' </summary>
Public Class FacturacionForm
End Class
