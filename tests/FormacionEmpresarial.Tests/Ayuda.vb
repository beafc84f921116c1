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

    ''' <summary>Abre el formulario de ese nombre como la ventana principal (accesos directos) y espera su búsqueda.</summary>
    Public Function AbrirPorNombre(nombre As String) As Form
        Dim formulario As Form = Entorno.Principal.CogeInstanciaFormulario(nombre)
        formulario.MdiParent = Entorno.Principal
        formulario.Show()
        Espera(formulario)
        Return formulario
    End Function

    ''' <summary>
    ''' Pulsa un botón (de formulario o de barra, por su nombre) como lo hace el ratón y devuelve la ventana
    ''' nueva que abra, si abre alguna.
    ''' </summary>
    Public Function Pulsar(formulario As Form, nombreBoton As String) As Form
        Dim antes As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Dim boton As Object = Elemento(formulario, nombreBoton)
        If TypeOf boton Is ToolStripItem Then
            ' En Mono solo el ratón (OnMouseUp de la barra) lanza ItemClicked, antes del clic del elemento.
            Llamar(CType(boton, ToolStripItem).GetCurrentParent(), "OnItemClicked", New ToolStripItemClickedEventArgs(CType(boton, ToolStripItem)))
            Llamar(boton, "HandleClick", 1, EventArgs.Empty)
        Else
            CType(boton, Button).PerformClick()
        End If
        Procesa()
        Return Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) Not antes.Contains(f))
    End Function

    ''' <summary>Control o elemento de barra de un formulario por su nombre (o por el del campo que lo guarda).</summary>
    Public Function Elemento(formulario As Form, nombre As String) As Object
        Dim controles As Control() = formulario.Controls.Find(nombre, True)
        If controles.Length > 0 Then Return controles(0)
        Dim pendientes As New Stack(Of Object)(EnumeraControles(formulario).OfType(Of ToolStrip)())
        While pendientes.Count > 0
            Dim actual As Object = pendientes.Pop()
            Dim elementos As ToolStripItemCollection = If(TypeOf actual Is ToolStrip, CType(actual, ToolStrip).Items, CType(actual, ToolStripDropDownItem).DropDownItems)
            For Each item As ToolStripItem In elementos
                If item.Name = nombre Then Return item
                If TypeOf item Is ToolStripDropDownItem Then pendientes.Push(item)
            Next
        End While
        Return Miembro(formulario, nombre)
    End Function

    Private Iterator Function EnumeraControles(contenedor As Control) As IEnumerable(Of Control)
        For Each hijo As Control In contenedor.Controls
            Yield hijo
            For Each nieto As Control In EnumeraControles(hijo)
                Yield nieto
            Next
        Next
    End Function

    ''' <summary>Lanza la búsqueda de un formulario de búsqueda y espera a que el hilo termine.</summary>
    Public Function Busca(formulario As Form) As DataGridView
        Llamar(formulario, "Busqueda")
        Espera(formulario)
        ' Algunas listas solo declaran la rejilla del modo selección.
        Return CType(If(Miembro(formulario, "GridPrincipal"), Miembro(formulario, "GridModoSeleccion")), DataGridView)
    End Function

    ''' <summary>
    ''' Busca en una lista y selecciona las filas cuya columna tiene alguno de esos valores, la primera
    ''' como actual; devuelve cuántas seleccionó.
    ''' </summary>
    Public Function Seleccionar(lista As Form, columna As String, ParamArray valores As Object()) As Integer
        Dim rejilla As DataGridView = Busca(lista)
        Dim filas As List(Of DataGridViewRow) = rejilla.Rows.Cast(Of DataGridViewRow)().Where(Function(f) f.DataBoundItem IsNot Nothing AndAlso
            valores.Any(Function(v) Convert.ToString(CType(f.DataBoundItem, DataRowView)(columna)) = Convert.ToString(v))).ToList()
        rejilla.ClearSelection()
        If filas.Count > 0 Then rejilla.CurrentCell = filas(0).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        filas.ForEach(Sub(f) f.Selected = True)
        Return filas.Count
    End Function

    ''' <summary>
    ''' En un buscador abierto como diálogo: busca y elige, como con doble clic, la fila cuya columna
    ''' tiene ese valor (sin ella, lo cancela).
    ''' </summary>
    Public Sub Elegir(buscador As Form, columna As String, valor As Object)
        If Seleccionar(buscador, columna, valor) = 0 Then buscador.DialogResult = DialogResult.Cancel Else Llamar(buscador, "FilaElegida")
    End Sub

    ''' <summary>Elige en el buscador de un campo (la lista que abre su botón) la fila cuya columna tiene ese valor.</summary>
    Public Sub ElegirEnBuscador(formulario As Form, buscador As String, columna As String, valor As Object)
        Dim boton As Button = CType(Buscar(Buscar(formulario, buscador), "uxbtnBuscar"), Button)
        Contestar(DialogResult.OK, Sub() boton.PerformClick(), Sub(d) Elegir(d, columna, valor))
    End Sub

    ''' <summary>Atiende los mensajes pendientes hasta que no queda ninguna consulta en marcha.</summary>
    Public Sub Espera(formulario As Form)
        EsperaA(Function() HilosConsulta(formulario).All(Function(h) h Is Nothing OrElse h.Estado <> Threads.ThreadConsulta.EstadoThread.Ejecutando), 20)
    End Sub

    ''' <summary>Atiende los mensajes pendientes hasta que se cumple la condición o pasan esos segundos.</summary>
    Public Sub EsperaA(condicion As Func(Of Boolean), segundos As Integer)
        Dim limite As Date = Now.AddSeconds(segundos)
        Do
            Procesa()
            If condicion() Then Exit Do
            Threading.Thread.Sleep(20)
        Loop Until Now > limite
        Procesa()
    End Sub

    ''' <summary>Consultas en segundo plano del formulario, declaradas en él o en sus bases.</summary>
    Private Function HilosConsulta(formulario As Form) As List(Of Threads.ThreadConsulta)
        Dim hilos As New List(Of Threads.ThreadConsulta)
        Dim tipo As Type = formulario.GetType()
        While tipo IsNot Nothing
            For Each campo As FieldInfo In tipo.GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.DeclaredOnly).Where(Function(c) c.FieldType Is GetType(Threads.ThreadConsulta))
                hilos.Add(CType(campo.GetValue(formulario), Threads.ThreadConsulta))
            Next
            tipo = tipo.BaseType
        End While
        Return hilos
    End Function

    ''' <summary>Atiende los mensajes pendientes de la cola de la interfaz.</summary>
    Public Sub Procesa()
        For i As Integer = 1 To 5
            Application.DoEvents()
            Application.RaiseIdle(EventArgs.Empty)
        Next
    End Sub

    Private myRespuesta As DialogResult = DialogResult.OK
    Private myAlDialogo As Action(Of Form)
    Private myVistos As List(Of String)
    Private ReadOnly myAtendidos As New HashSet(Of Form)
    Private myVigilante As Threading.Timer

    ''' <summary>Mensajes que el programa mostró fuera de una acción de Contestar (errores inesperados).</summary>
    Public ReadOnly Property MensajesNoEsperados As New List(Of String)

    ''' <summary>
    ''' Vigila los diálogos modales de cualquier hilo: dentro de Contestar los contesta como se pidió; fuera,
    ''' anota su texto en MensajesNoEsperados y los cierra, para que ninguna prueba se quede esperando. También
    ''' anota los errores no atendidos de la interfaz (Mono terminaría el programa).
    ''' </summary>
    Public Sub Vigilar()
        myVigilante = New Threading.Timer(AddressOf Revisa, Nothing, 50, 50)
        AddHandler Application.ThreadException, Sub(s, e) MensajesNoEsperados.Add(e.Exception.ToString())
    End Sub

    Private Sub Revisa(estado As Object)
        SyncLock myAtendidos
            For Each dialogo As Form In Application.OpenForms.Cast(Of Form)().ToList()
                If Not dialogo.Modal OrElse myAtendidos.Contains(dialogo) OrElse Not dialogo.IsHandleCreated Then Continue For
                myAtendidos.Add(dialogo)
                Dim esMensaje As Boolean = dialogo.GetType().Name = "MessageBoxForm"
                Dim texto As String = If(esMensaje, CStr(Miembro(dialogo, "msgbox_text")), dialogo.Text)
                Dim vistos As List(Of String) = myVistos
                Dim respuesta As DialogResult = myRespuesta
                Dim alDialogo As Action(Of Form) = myAlDialogo
                If vistos Is Nothing Then MensajesNoEsperados.Add(texto) Else If esMensaje Then vistos.Add(texto)
                dialogo.BeginInvoke(Sub()
                                        If Not esMensaje AndAlso alDialogo IsNot Nothing AndAlso vistos IsNot Nothing Then
                                            alDialogo(dialogo)
                                        Else
                                            dialogo.DialogResult = If(esMensaje, If(vistos Is Nothing, DialogResult.OK, respuesta), DialogResult.Cancel)
                                        End If
                                    End Sub)
            Next
        End SyncLock
    End Sub

    ''' <summary>
    ''' Ejecuta la acción contestando con la respuesta dada a cada mensaje que abra; con alDialogo, el
    ''' diálogo modal que no es un mensaje se entrega a ese procedimiento (si no, se cancela). Devuelve los
    ''' textos de los mensajes vistos.
    ''' </summary>
    Public Function Contestar(respuesta As DialogResult, accion As Action, Optional alDialogo As Action(Of Form) = Nothing) As List(Of String)
        Dim vistos As New List(Of String)
        SyncLock myAtendidos
            myRespuesta = respuesta
            myAlDialogo = alDialogo
            myVistos = vistos
        End SyncLock
        Try
            accion()
            Procesa()
        Finally
            SyncLock myAtendidos
                myVistos = Nothing
                myAlDialogo = Nothing
            End SyncLock
        End Try
        Return vistos
    End Function

    ''' <summary>Abre la lista de cursos, busca y deja elegidos esos cursos (el primero como fila actual).</summary>
    Public Function AbrirCursos(ParamArray idsCurso As Integer()) As Form
        Dim cursos As Form = AbrirMenu("uxMenuCursos")
        Dim grid As DataGridView = Busca(cursos)
        For Each id As Integer In idsCurso.Reverse()
            Assert.That(ControlUX.SeleccionaRegistro(grid, "uxColumnIdCurso", id), "No está el curso " & id)
        Next
        For Each fila As DataGridViewRow In grid.Rows
            If idsCurso.Contains(CInt(fila.Cells("uxColumnIdCurso").Value)) Then fila.Selected = True
        Next
        Return cursos
    End Function

    ''' <summary>
    ''' Abre la lista de un menú, busca y deja elegidas las filas cuya columna tiene esos valores (la
    ''' primera como fila actual); comprueba que están todas.
    ''' </summary>
    Public Function AbrirEnFila(menu As String, columna As String, ParamArray valores As Object()) As Form
        Dim lista As Form = AbrirMenu(menu)
        Assert.That(Seleccionar(lista, columna, valores), [Is].EqualTo(valores.Length), "No están las filas de " & columna)
        Return lista
    End Function

    ''' <summary>Teclea la fecha en el selector como el usuario: flecha a la derecha y el día, el mes y el año.</summary>
    Public Sub TecleaFecha(selector As DateTimePicker, fecha As Date)
        For Each parte As String In {fecha.ToString("dd"), fecha.ToString("MM"), fecha.ToString("yyyy")}
            Llamar(selector, "OnKeyDown", New KeyEventArgs(Keys.Right))
            For Each tecla As Char In parte
                Llamar(selector, "OnKeyPress", New KeyPressEventArgs(tecla))
            Next
        Next
    End Sub

    ''' <summary>Teclea el texto en el control como el usuario: cada carácter le llega como WM_CHAR.</summary>
    Public Sub Teclea(control As Control, texto As String)
        For Each tecla As Char In texto
            Llamar(control, "WndProc", Message.Create(control.Handle, &H102, New IntPtr(AscW(tecla)), IntPtr.Zero))
        Next
    End Sub

    ''' <summary>Clic del ratón en la celda de la rejilla.</summary>
    Public Sub Pincha(celda As DataGridViewCell)
        Pincha(celda.DataGridView, celda.DataGridView.GetCellDisplayRectangle(celda.ColumnIndex, celda.RowIndex, False).Location + New Size(5, 5))
    End Sub

    ''' <summary>Clic del ratón en ese punto del control: le llegan WM_LBUTTONDOWN y WM_LBUTTONUP.</summary>
    Public Sub Pincha(control As Control, punto As Point)
        For Each mensaje As Integer In {&H201, &H202}
            Llamar(control, "WndProc", Message.Create(control.Handle, mensaje, New IntPtr(&H202 - mensaje), New IntPtr(punto.Y << 16 Or punto.X)))
        Next
    End Sub

    ''' <summary>
    ''' Teclea una fila en la fila «*» de la rejilla como el usuario: clic en su primera celda y, en cada
    ''' celda, F2, el texto y Tab (Intro tras la última).
    ''' </summary>
    Public Sub TecleaFilaNueva(rejilla As DataGridView, ParamArray textos As String())
        Pincha(rejilla.Rows(rejilla.Rows.Count - 1).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible AndAlso Not c.ReadOnly))
        For i As Integer = 0 To textos.Length - 1
            Llamar(rejilla, "OnKeyDown", New KeyEventArgs(Keys.F2))
            Teclea(rejilla.EditingControl, textos(i))
            Llamar(rejilla, "ProcessDialogKey", If(i < textos.Length - 1, Keys.Tab, Keys.Enter))
        Next
    End Sub

    ''' <summary>Filas de un procedimiento de consulta, para comprobar lo guardado.</summary>
    Public Function Consulta(procedimiento As String, ParamArray nombreValor As Object()) As DataTable
        Return Datos.Select(procedimiento, nombreValor)
    End Function

    ''' <summary>Pulsa el botón Guardar de una ficha contestando Sí a sus preguntas; devuelve los mensajes.</summary>
    Public Function Guardar(ficha As Form) As List(Of String)
        Return Contestar(DialogResult.Yes, Sub() Pulsar(ficha, "uxbtnGuardar"))
    End Function

    ''' <summary>Pone en una ficha de mantenimiento (General.FichaForm) los valores de sus campos por NombreCampo (campo, valor…).</summary>
    Public Sub RellenaFicha(ficha As Form, ParamArray campoValor As Object())
        Dim controles As IEnumerable(Of LabelBase) = CType(Miembro(ficha, "myControles"), Dictionary(Of General.CampoFicha, LabelBase)).Values
        For i As Integer = 0 To campoValor.Length - 1 Step 2
            Dim campo As String = CStr(campoValor(i))
            CObj(controles.Single(Function(c) c.NombreCampo = campo)).Valor = campoValor(i + 1)
        Next
    End Sub

    ''' <summary>Filas que enseña el visor de informes.</summary>
    Public Function FilasVisor(visor As Form) As DataTable
        Dim informe As Object = Miembro(visor, "uxVisor")
        Return CType(CType(Miembro(informe, "uxgrd"), DataGridView).DataSource, DataTable)
    End Function

    ''' <summary>Carpeta temporal nueva, con ese prefijo en el nombre.</summary>
    Public Function CarpetaNueva(prefijo As String) As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), prefijo & Guid.NewGuid().ToString("N"))).FullName
    End Function

#Region " FTP de las pruebas "

    ''' <summary>Dirección (con el usuario) del servidor FTP de las pruebas, que puede ser el de otra ejecución.</summary>
    Public Const DireccionFtp As String = "ftp://formacion:formacion@127.0.0.1:2121/"

    ''' <summary>Deja un archivo con esos datos en el FTP de las pruebas.</summary>
    Public Sub SubeAlFtp(nombre As String, datos As Byte())
        Using cliente As New Net.WebClient()
            cliente.UploadData(DireccionFtp & nombre, datos)
        End Using
    End Sub

    ''' <summary>Nombres de los archivos de la raíz del FTP de las pruebas.</summary>
    Public Function ArchivosFtp() As List(Of String)
        Dim peticion As Net.WebRequest = Net.WebRequest.Create(DireccionFtp)
        peticion.Method = Net.WebRequestMethods.Ftp.ListDirectory
        peticion.Credentials = New Net.NetworkCredential("formacion", "formacion")
        Using respuesta As Net.WebResponse = peticion.GetResponse(), lector As New StreamReader(respuesta.GetResponseStream())
            Return lector.ReadToEnd().Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(a) Path.GetFileName(a)).ToList()
        End Using
    End Function

#End Region

    ''' <summary>
    ''' Para Contestar: en un diálogo de archivo (abrir o guardar) de Mono escribe la ruta completa
    ''' en el nombre de archivo y lo acepta. El diálogo se abre en una carpeta vacía: en una carpeta
    ''' con imágenes (/tmp) Mono puede quedarse bloqueado al cerrarlo.
    ''' </summary>
    Public Function EligeArchivo(ruta As String) As Action(Of Form)
        Dim configuracion As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.MWFConfig")
        If configuracion IsNot Nothing Then configuracion.GetMethod("SetValue", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(Nothing, {"FileDialog", "LastFolder", CarpetaNueva("dialogo")})
        Return Sub(dialogo)
                   Dim controles As List(Of Control) = EnumeraControles(dialogo).ToList()
                   Dim nombre As ComboBox = controles.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                   Dim aceptar As Button = controles.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "Save" OrElse b.Text = "Open")
                   If nombre Is Nothing OrElse aceptar Is Nothing Then
                       dialogo.DialogResult = DialogResult.Cancel
                   Else
                       nombre.Text = ruta
                       ' Deja acabar las miniaturas que esté creando: cerrar a la vez bloquea el diálogo.
                       For i As Integer = 1 To 20
                           Procesa()
                           Threading.Thread.Sleep(50)
                       Next
                       aceptar.PerformClick()
                   End If
               End Sub
    End Function

End Module
