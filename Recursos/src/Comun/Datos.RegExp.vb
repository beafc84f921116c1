Imports System.Text.RegularExpressions

Namespace Recursos.Comun

    Partial Public Module Datos

        ''' <summary>
        ''' Validaciones de documentos de identidad, números de la Seguridad Social, cuentas bancarias
        ''' y códigos postales españoles, según sus algoritmos públicos.
        ''' </summary>
        Public Class RegExp

            Public Enum TipoDocumentoIdentificacion
                DNI
                NIF
                NIE
                CIF
                NIF_Extranjero
                TarjetaResidencia
            End Enum

            ''' <summary>Titular del número: la comprobación del dígito de control es la misma.</summary>
            Public Enum PropietarioNUSS
                ESP
                Pais
            End Enum

            Private Const LetrasDNI As String = "TRWAGMYFPDXBNJZSQVHLCKE"

            Public Shared Function ValidarExpresion(texto As Object, patron As String) As Boolean
                Return Regex.IsMatch(CogeTextoSinNulos(texto), patron)
            End Function

            ''' <summary>
            ''' NIF = DNI, CIF o NIF K/L/M; NIF de extranjero = NIE o NIF K/L/M; tarjeta de residencia = NIE.
            ''' </summary>
            Public Shared Function ValidarDocumentoIdentificacion(documento As Object, tipo As TipoDocumentoIdentificacion) As Boolean
                Dim texto As String = Normaliza(documento)
                Select Case tipo
                    Case TipoDocumentoIdentificacion.DNI
                        Return ValidarDNIConLetra(texto)
                    Case TipoDocumentoIdentificacion.CIF
                        Return ValidarCIFConLetraODigito(texto)
                    Case TipoDocumentoIdentificacion.NIF
                        Return ValidarDNIConLetra(texto) OrElse ValidarCIFConLetraODigito(texto) OrElse EsNIFEspecial(texto)
                    Case TipoDocumentoIdentificacion.NIF_Extranjero
                        Return ValidarNIEConLetra(texto) OrElse EsNIFEspecial(texto)
                    Case Else
                        Return ValidarNIEConLetra(texto)
                End Select
            End Function

            ''' <summary>8 cifras y la letra del resto de dividir entre 23.</summary>
            Public Shared Function ValidarDNIConLetra(dni As String) As Boolean
                Dim texto As String = Normaliza(dni)
                Return Regex.IsMatch(texto, "^\d{8}[A-Z]$") AndAlso texto(8) = LetrasDNI(CInt(texto.Substring(0, 8)) Mod 23)
            End Function

            ''' <summary>X, Y o Z (0, 1 o 2), 7 cifras y la letra como en el DNI.</summary>
            Public Shared Function ValidarNIEConLetra(nie As String) As Boolean
                Dim texto As String = Normaliza(nie)
                Return Regex.IsMatch(texto, "^[XYZ]\d{7}[A-Z]$") AndAlso ValidarDNIConLetra("XYZ".IndexOf(texto(0)) & texto.Substring(1))
            End Function

            ''' <summary>
            ''' Letra de entidad, 7 cifras y control: 10 menos la última cifra de la suma de las cifras
            ''' pares más las de los dobles de las impares, como cifra o como letra (JABCDEFGHI).
            ''' </summary>
            Public Shared Function ValidarCIFConLetraODigito(cif As String) As Boolean
                Dim texto As String = Normaliza(cif)
                If Not Regex.IsMatch(texto, "^[ABCDEFGHJNPQRSUVW]\d{7}[0-9A-J]$") Then Return False
                Dim suma As Integer = 0
                For i As Integer = 1 To 7
                    Dim cifra As Integer = AscW(texto(i)) - 48
                    suma += If(i Mod 2 = 0, cifra, (cifra * 2) \ 10 + (cifra * 2) Mod 10)
                Next
                Dim control As Integer = (10 - suma Mod 10) Mod 10
                Return texto(8) = CStr(control) OrElse texto(8) = "JABCDEFGHI"(control)
            End Function

            ''' <summary>NIF K, L o M de personas sin DNI ni NIE: 7 cifras y la letra como en el DNI.</summary>
            Private Shared Function EsNIFEspecial(texto As String) As Boolean
                Return Regex.IsMatch(texto, "^[KLM]\d{7}[A-Z]$") AndAlso ValidarDNIConLetra("0" & texto.Substring(1))
            End Function

            ''' <summary>
            ''' Provincia (2 cifras), número (7 u 8) y control (2): resto entre 97 de provincia y número,
            ''' con el número multiplicado por 10^7 si es menor de 10.000.000.
            ''' </summary>
            Public Shared Function ValidarNUSSConDC(nuss As String, Optional propietario As PropietarioNUSS = PropietarioNUSS.ESP) As Boolean
                Dim texto As String = Normaliza(nuss).Replace("/", "")
                If Not Regex.IsMatch(texto, "^\d{11,12}$") Then Return False
                Dim provincia As Long = CLng(texto.Substring(0, 2))
                Dim numero As Long = CLng(texto.Substring(2, texto.Length - 4))
                Dim base As Long = If(numero < 10000000, provincia * 10000000 + numero, CLng(provincia & numero))
                Return base Mod 97 = CLng(texto.Substring(texto.Length - 2))
            End Function

            ''' <summary>Los dos dígitos de control de un CCC (entidad, oficina, DC, cuenta).</summary>
            Public Shared Function ValidarDCCuentaBancaria(entidad As String, oficina As String, dc As String, cuenta As String) As Boolean
                If Not Regex.IsMatch(String.Join("|", entidad, oficina, dc, cuenta), "^\d{4}\|\d{4}\|\d{2}\|\d{10}$") Then Return False
                Return dc = DigitoCCC("00" & entidad & oficina) & DigitoCCC(cuenta)
            End Function

            Private Shared Function DigitoCCC(cifras As String) As String
                Dim pesos() As Integer = {1, 2, 4, 8, 5, 10, 9, 7, 3, 6}
                Dim digito As Integer = 11 - Enumerable.Range(0, 10).Sum(Function(i) (AscW(cifras(i)) - 48) * pesos(i)) Mod 11
                Return CStr(If(digito = 11, 0, If(digito = 10, 1, digito)))
            End Function

            ''' <summary>
            ''' "ES" y los dígitos de control del IBAN de una cuenta española (sus 20 cifras en partes):
            ''' 98 menos el resto entre 97 de las cifras seguidas de ES00 (142800).
            ''' </summary>
            Public Shared Function GenerarDCIban(parte1 As String, parte2 As String, parte3 As String, parte4 As String, parte5 As String) As String
                Return "ES" & (98 - RestoIban(parte1 & parte2 & parte3 & parte4 & parte5 & "142800")).ToString("00")
            End Function

            ''' <summary>
            ''' Resto entre 97 del número que forman las cifras (las letras del IBAN ya pasadas a cifras).
            ''' </summary>
            Friend Shared Function RestoIban(cifras As String) As Integer
                Dim resto As Integer = 0
                For Each cifra As Char In cifras
                    resto = (resto * 10 + AscW(cifra) - 48) Mod 97
                Next
                Return resto
            End Function

            ''' <summary>
            ''' El código postal tiene 5 cifras y empieza por el código de la provincia, leído de la
            ''' columna indicada del registro que devuelve el procedimiento.
            ''' </summary>
            Public Shared Function ValidarCodigoPostalPorProvincia(codigoPostal As String, idProvincia As Object, procedimiento As String, parametro As String, columna As String) As Boolean
                Dim provincia As DataRow = SelectRegistro(procedimiento, parametro, idProvincia)
                Return provincia IsNot Nothing AndAlso Regex.IsMatch(CogeTextoSinNulos(codigoPostal), "^\d{5}$") AndAlso
                    codigoPostal.StartsWith(CogeTextoSinNulos(provincia(columna)).Trim.PadLeft(2, "0"c))
            End Function

            Private Shared Function Normaliza(valor As Object) As String
                Return Regex.Replace(CogeTextoSinNulos(valor).ToUpper, "[\s-]", "")
            End Function

        End Class

    End Module

End Namespace
