Imports System.Data.SqlClient

''' <summary>
''' Reglas de la capa de datos del programa (Recursos.Comun.Datos) sobre la base simulada: guardado con
''' GestorEnlaces, parámetros de Select y Execute, consulta en segundo plano y registro de errores.
''' </summary>
<TestFixture>
Public Class DatosTests
    Inherits PruebaPrograma

    ''' <summary>Enlaces de guardado de un tipo de llamada (definición 57) sobre la tabla.</summary>
    Private Function EnlacesTipo(tabla As DataTable) As GestorEnlaces
        Dim enlaces As New GestorEnlaces(tabla) With {.ProcedimientoInsert = "up_fe_Tipos_Insert", .ProcedimientoUpdate = "up_fe_Tipos_Update", .RellenarPrimerRegistro = True}
        enlaces.Add("IdTipo", "@IdTipo", True)
        enlaces.ParametrosExtra.Add("@IdTipoDefinicion", 57)
        Return enlaces
    End Function

    <Test>
    Public Sub GestorEnlacesInsertaDevolviendoLaClaveYActualizaLaFilaDeLaClave()
        ' The table is selected with @IdTipo 0 and only gives the enlaces their columns. Its row 0
        ' is read only after Actualiza has filled it.
        Dim tabla As DataTable = Datos.Select("up_fe_Tipos_Select", "@IdTipo", 0)
        Dim alta As GestorEnlaces = EnlacesTipo(tabla)
        alta.Add("Nombre", "@Nombre").Valor = "Llamada de enlaces"
        ' The first Actualiza inserts the record and stores the new key in row 0.
        alta.Actualiza()
        Dim id As Integer = CInt(tabla.Rows(0)("IdTipo"))
        Assert.That(Ayuda.Consulta("up_fe_Tipos_Select", "@IdTipo", id).Rows(0)("Nombre"), [Is].EqualTo("Llamada de enlaces"))

        ' Un parámetro enlazado dos veces (como @IdTipoMedio en AlertasModiForm con AutoGuardar) va una vez, con el último valor.
        Dim cambio As GestorEnlaces = EnlacesTipo(tabla)
        ' @Nombre is bound twice with different values. Actualiza must send it once, with the
        ' value from the second binding.
        cambio.Add("Nombre", "@Nombre").Valor = "Primer nombre"
        cambio.Add("Nombre", "@Nombre").Valor = "Llamada de enlaces cambiada"
        cambio.Actualiza()
        ' The row already carries the key, so this Actualiza updates the same record instead of
        ' inserting a new one.
        Assert.That(tabla.Rows(0)("IdTipo"), [Is].EqualTo(id))
        Assert.That(Ayuda.Consulta("up_fe_Tipos_Select", "@IdTipo", id).Rows(0)("Nombre"), [Is].EqualTo("Llamada de enlaces cambiada"))
        ' No definition-57 row keeps the first bound value or the old name. So the twice-bound
        ' parameter caused no extra insert.
        Assert.That(Ayuda.Consulta("up_fe_Tipos_Select", "@IdTipoDefinicion", 57).Rows.Cast(Of DataRow)().Select(Function(f) f("Nombre")), Has.No.Member("Primer nombre").And.No.Member("Llamada de enlaces"))
    End Sub

    <Test>
    Public Sub SelectEnviaLosParametrosDeCadaForma()
        Dim parametros As New GestorParametros()
        parametros.Add("@IdTipoDefinicion", 57)
        ' This helper turns a result table into its list of names, so the three forms of Select
        ' can be compared.
        Dim nombres = Function(tabla As DataTable) tabla.Rows.Cast(Of DataRow)().Select(Function(f) CStr(f("Nombre"))).ToList()
        Dim llamadas As List(Of String) = nombres(Datos.Select("up_fe_Tipos_Select", "@IdTipoDefinicion", 57))
        Assert.That(llamadas, Has.Member("Saliente").And.Member("Entrante").And.None.EqualTo("Mixta"))
        ' Passing a GestorParametros gives the same rows as passing a name and a value.
        Assert.That(nombres(Datos.Select("up_fe_Tipos_Select", parametros)), [Is].EqualTo(llamadas))
        ' A parameter name written without "@" is accepted and gives the same rows.
        Assert.That(nombres(Datos.Select("up_fe_Tipos_Select", "IdTipoDefinicion", 57)), [Is].EqualTo(llamadas))
        Assert.That(nombres(Datos.Select("up_fe_Tipos_Select")), Has.Member("Saliente").And.Member("Mixta"))
    End Sub

    <Test>
    Public Sub ExecuteDevuelveElParametroDeSalida()
        Dim parametros As New GestorParametros()
        ' Add returns the SqlParameter itself. Its Value holds the id set by the procedure once
        ' Execute returns.
        Dim id As SqlParameter = parametros.Add("@IdTipo", 0, ParameterDirection.Output)
        parametros.Add("@IdTipoDefinicion", 57)
        parametros.Add("@Nombre", "Llamada de salida")
        Datos.Execute("up_fe_Tipos_Insert", parametros)
        Assert.That(CInt(id.Value), [Is].GreaterThan(0))
        Assert.That(Ayuda.Consulta("up_fe_Tipos_Select", "@IdTipo", id.Value).Rows(0)("Nombre"), [Is].EqualTo("Llamada de salida"))
    End Sub

    <Test>
    Public Sub ConsultaEnSegundoPlanAvisaAlTerminarEnElHiloDelFormulario()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuTiposLlamadas")
        ' Espera waits for the list's first load, so the search below starts with the thread free.
        Ayuda.Espera(lista)
        Dim hilo As Threads.ThreadConsulta = CType(Ayuda.Miembro(lista, "myThreadConsulta"), Threads.ThreadConsulta)
        Dim hiloDelAviso As Integer = 0
        ' The handler records which thread raised FinBusqueda.
        AddHandler hilo.FinBusqueda, Sub() hiloDelAviso = Threading.Thread.CurrentThread.ManagedThreadId
        Dim rejilla As DataGridView = Ayuda.Busca(lista)
        ' Equal thread ids show the event was raised on the test's own thread, the one that opened
        ' the form.
        Assert.That(hiloDelAviso, [Is].EqualTo(Threading.Thread.CurrentThread.ManagedThreadId))
        Assert.That(hilo.Estado, [Is].EqualTo(Threads.ThreadConsulta.EstadoThread.Libre))
        ' The grid shows every row of the thread's table, and there must be at least one.
        Assert.That(rejilla.Rows.Count, [Is].EqualTo(hilo.DataTable.Rows.Count).And.GreaterThan(0))
    End Sub

    <Test>
    Public Sub ControlErroresAnotaElErrorYLoMuestraSiSePide()
        Dim registro As String = Path.Combine(Declaraciones.GLOBAL_Ruta, "Errores.log")
        ' The log's current length is kept so that only the entries written by this test are read.
        ' It is 0 when the file does not exist yet.
        Dim antes As Long = If(File.Exists(registro), New FileInfo(registro).Length, 0)
        ' This call passes False and writes the error without showing it. That is why only the
        ' second error appears among the messages.
        ControlErrores.Log(New InvalidOperationException("Error anotado sin aviso"), Entorno.Principal, False, "Prueba")
        ' Contestar collects the messages shown during the call and answers each one with OK.
        Dim mensajes As List(Of String) = Ayuda.Contestar(DialogResult.OK, Sub() ControlErrores.Log(New InvalidOperationException("Error con aviso"), Nothing))
        Assert.That(mensajes, [Is].EqualTo({"Error con aviso"}))
        Dim anotado As String
        Using lector As New StreamReader(registro)
            ' Seeking to the old length skips what earlier runs wrote.
            lector.BaseStream.Seek(antes, SeekOrigin.Begin)
            anotado = lector.ReadToEnd()
        End Using
        ' The first entry carries the form type together with the "Prueba" text that was passed
        ' in.
        Assert.That(anotado, Does.Contain("FormacionEmpresarial.PrincipalForm Prueba").And.Contain("InvalidOperationException: Error anotado sin aviso").And.Contain("Error con aviso"))
    End Sub

End Class
