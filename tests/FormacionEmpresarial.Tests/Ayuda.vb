Imports System.Reflection

''' <summary>
''' Ayudas de las pruebas: entrar, abrir menús, esperar búsquedas y contestar los diálogos que el
''' programa abre mientras corre una acción.
''' </summary>
Public Module Ayuda

    ''' <summary>Entra por LoginForm y devuelve la ventana principal abierta (Nothing si no entra).</summary>
    Public Function Acceder(usuario As String, contrasena As String, Optional mensajes As List(Of String) = Nothing) As PrincipalForm
        Dim login As New LoginForm()
        login.Show()
        CType(Buscar(login, "uxtxtUsuario"), TextBox).Text = usuario
        CType(Buscar(login, "uxtxtContrasena"), TextBox).Text = contrasena
        Dim vistos As List(Of String) = Contestar(DialogResult.OK, Sub() login.ClickEnBotonAceptar())
        If mensajes IsNot Nothing Then mensajes.AddRange(vistos)
        Procesa()
        Return Application.OpenForms.OfType(Of PrincipalForm)().LastOrDefault()
    End Function

    ''' <summary>Control de un formulario por su nombre, en cualquier nivel.</summary>
    Public Function Buscar(contenedor As Control, nombre As String) As Control
        Dim encontrados As Control() = contenedor.Controls.Find(nombre, True)
        Assert.That(encontrados, [Is].Not.Empty, "No está el control " & nombre)
        Return encontrados(0)
    End Function

    ''' <summary>Campo o propiedad (también privados) de un objeto.</summary>
    Public Function Miembro(objeto As Object, nombre As String) As Object
        Dim tipo As Type = objeto.GetType()
        Const Todos As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.FlattenHierarchy
        While tipo IsNot Nothing
            Dim campo As FieldInfo = tipo.GetField(nombre, Todos)
            If campo IsNot Nothing Then Return campo.GetValue(objeto)
            Dim propiedad As PropertyInfo = tipo.GetProperty(nombre, Todos)
            If propiedad IsNot Nothing Then Return propiedad.GetValue(objeto)
            tipo = tipo.BaseType
        End While
        Throw New MissingMemberException(objeto.GetType().Name, nombre)
    End Function

    ''' <summary>Ejecuta un método (también privado) de un objeto.</summary>
    Public Function Llamar(objeto As Object, nombre As String, ParamArray argumentos As Object()) As Object
        Dim tipo As Type = objeto.GetType()
        While tipo IsNot Nothing
            Dim metodo As MethodInfo = tipo.GetMethods(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly).FirstOrDefault(Function(m) m.Name = nombre AndAlso m.GetParameters().Length = argumentos.Length)
            If metodo IsNot Nothing Then Return metodo.Invoke(objeto, argumentos)
            tipo = tipo.BaseType
        End While
        Throw New MissingMethodException(objeto.GetType().Name, nombre)
    End Function

    ''' <summary>Pulsa la opción de menú de la ventana principal y devuelve la ventana que abre.</summary>
    Public Function AbrirMenu(nombre As String) As Form
        Dim antes As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Dim opcion As ToolStripMenuItem = CType(Miembro(Entorno.Principal, nombre), ToolStripMenuItem)
        opcion.PerformClick()
        Procesa()
        Return Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) Not antes.Contains(f))
    End Function

    ''' <summary>Pulsa un botón de barra (por su nombre) y devuelve la ventana nueva que abra, si abre alguna.</summary>
    Public Function Pulsar(formulario As Form, nombreBoton As String) As Form
        Dim antes As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Dim boton As Object = Miembro(formulario, nombreBoton)
        If TypeOf boton Is ToolStripItem Then CType(boton, ToolStripItem).PerformClick() Else CType(boton, Button).PerformClick()
        Procesa()
        Return Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) Not antes.Contains(f))
    End Function

    ''' <summary>Lanza la búsqueda de un formulario de búsqueda y espera a que el hilo termine.</summary>
    Public Function Busca(formulario As Form) As DataGridView
        Llamar(formulario, "Busqueda")
        Espera(formulario)
        Return CType(Miembro(formulario, "GridPrincipal"), DataGridView)
    End Function

    ''' <summary>Atiende los mensajes pendientes hasta que no queda ninguna consulta en marcha.</summary>
    Public Sub Espera(formulario As Form)
        Dim limite As Date = Now.AddSeconds(20)
        Do
            Procesa()
            Dim hilos = formulario.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.FlattenHierarchy) _
                .Where(Function(c) c.FieldType Is GetType(Threads.ThreadConsulta)).Select(Function(c) CType(c.GetValue(formulario), Threads.ThreadConsulta))
            If hilos.All(Function(h) h Is Nothing OrElse h.Estado <> Threads.ThreadConsulta.EstadoThread.Ejecutando) Then Exit Do
            Threading.Thread.Sleep(20)
        Loop Until Now > limite
        Procesa()
    End Sub

    ''' <summary>Atiende los mensajes pendientes de la cola de la interfaz.</summary>
    Public Sub Procesa()
        For i As Integer = 1 To 5
            Application.DoEvents()
            Application.RaiseIdle(EventArgs.Empty)
        Next
    End Sub

    ''' <summary>
    ''' Ejecuta la acción contestando con la respuesta dada a cada mensaje o diálogo modal que abra;
    ''' con alDialogo, el diálogo modal que no es un mensaje se entrega a ese procedimiento. Devuelve los
    ''' textos de los mensajes vistos.
    ''' </summary>
    Public Function Contestar(respuesta As DialogResult, accion As Action, Optional alDialogo As Action(Of Form) = Nothing) As List(Of String)
        Dim vistos As New List(Of String)
        Dim atendidos As New HashSet(Of Form)
        Dim antes As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Using reloj As New Timer() With {.Interval = 50}
            AddHandler reloj.Tick,
                Sub()
                    For Each dialogo As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso Not antes.Contains(f) AndAlso Not atendidos.Contains(f)).ToList()
                        atendidos.Add(dialogo)
                        If dialogo.GetType().Name = "MessageBoxForm" Then
                            vistos.Add(CStr(Miembro(dialogo, "msgbox_text")))
                            dialogo.DialogResult = respuesta
                        ElseIf alDialogo IsNot Nothing Then
                            alDialogo(dialogo)
                        Else
                            dialogo.DialogResult = DialogResult.Cancel
                        End If
                    Next
                End Sub
            reloj.Start()
            accion()
        End Using
        Return vistos
    End Function

    ''' <summary>Filas de un procedimiento de consulta, para comprobar lo guardado.</summary>
    Public Function Consulta(procedimiento As String, ParamArray nombreValor As Object()) As DataTable
        Return Datos.Select(procedimiento, nombreValor)
    End Function

End Module
