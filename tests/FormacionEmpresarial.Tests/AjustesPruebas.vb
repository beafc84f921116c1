Imports System.Configuration

''' <summary>
''' Mono lee los ajustes de las partes (My.Settings: direcciones de los servicios web) solo de la
''' configuración del programa de entrada, que en las pruebas no hay: se les ponen los de
''' applicationSettings de la configuración de las pruebas.
''' </summary>
<SetUpFixture>
Public Class AjustesPruebas

    <OneTimeSetUp>
    Public Sub AplicaAjustes()
        For Each tipo As Type In {GetType(PrincipalForm), GetType(RecursosFE.ComunFE.Datos)}.Select(Function(t) t.Assembly.GetType(t.Assembly.GetName().Name & ".My.MySettings"))
            Dim seccion As ClientSettingsSection = CType(ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None).GetSection("applicationSettings/" & tipo.FullName), ClientSettingsSection)
            Dim ajustes As SettingsBase = CType(tipo.GetProperty("Default").GetValue(Nothing), SettingsBase)
            For Each ajuste As SettingElement In seccion.Settings
                ajustes(ajuste.Name) = ajuste.Value.ValueXml.InnerText
            Next
        Next
    End Sub

End Class
