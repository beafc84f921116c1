Imports RecursosFE.PlataformaSelf

Namespace ComunFE

    ''' <summary>
    ''' Altas, matrículas y contraseñas en la plataforma de teleformación SELF (SelfUsersMgmt).
    ''' Cada función abre sesión con el usuario de UP_WebPCS_DatosAccesoPlataforma_Select y la
    ''' cierra al terminar.
    ''' </summary>
    Partial Module Datos

#Region "Plataforma"

        ''' <summary>Matricula en los cursos de plataforma de su curso las matrículas de la lista "1,2,3".</summary>
        Public Sub MatriculaAlumnosPlataforma(ByVal cadenaIdsCursoAlumno As String)
            Dim n As Integer = RecorrePlataforma(cadenaIdsCursoAlumno, AddressOf MatriculaAlumno)
            MsgBox("Se han matriculado " & n & " alumnos en la plataforma.", MsgBoxStyle.Information, "Plataforma")
        End Sub

        Public Sub DesmatriculaAlumnosPlataforma(ByVal idCursoAlumno As Integer)
            RecorrePlataforma(CStr(idCursoAlumno), AddressOf DesmatriculaAlumno)
        End Sub

        ''' <summary>Da de alta como tutores de sus cursos de plataforma a los docentes de la lista de IdCursoDocente.</summary>
        Public Sub AltaDocentePlataforma(ByVal cadenaIdsCursoDocente As String)
            Dim n As Integer = RecorrePlataforma(cadenaIdsCursoDocente, AddressOf AltaDocente)
            MsgBox("Se han dado de alta " & n & " docentes en la plataforma.", MsgBoxStyle.Information, "Plataforma")
        End Sub

        ''' <summary>Cambia la contraseña del usuario de plataforma. True si la plataforma la ha cambiado.</summary>
        Public Function CambiarContrasenaAlumnoPlataforma(ByVal idUsuarioPlataforma As Integer, ByVal contrasena As String) As Boolean
            Return RecorrePlataforma(CStr(idUsuarioPlataforma), Function(self As SelfUsersMgmt, id As Integer) self.SOAPChangePassword(id, contrasena) = -1) = 1
        End Function

        ''' <summary>
        ''' Abre sesión en la plataforma, aplica la acción a cada id de la lista y cierra la sesión.
        ''' Devuelve cuántas acciones han salido bien.
        ''' </summary>
        Private Function RecorrePlataforma(ByVal cadenaIds As String, ByVal accion As Func(Of SelfUsersMgmt, Integer, Boolean)) As Integer
            Dim n As Integer
            Dim self As New SelfUsersMgmt
            Try
                Dim acceso As DataRow = Recursos.Comun.Datos.SelectRegistro("UP_WebPCS_DatosAccesoPlataforma_Select")
                self.CookieContainer = New System.Net.CookieContainer()
                If self.SOAPValidateUser(CStr(acceso("UsuarioPlataforma")), CStr(acceso("PasswordPlataforma"))) <> -1 Then
                    Throw New System.Exception("No se ha validado el acceso a la plataforma. El nombre de usuario o la contraseña son incorrectos.")
                End If
                Try
                    For Each id As String In cadenaIds.Split(","c)
                        If id.Trim() <> String.Empty AndAlso accion(self, CInt(id)) Then n += 1
                    Next
                Finally
                    self.SOAPLogOutUser()
                End Try
            Catch ex As Exception
                ControlErrores.LogModulo(ex)
            End Try
            Return n
        End Function

        ''' <summary>Ids de los cursos de plataforma asociados al curso.</summary>
        Private Function CursosPlataforma(ByVal idCurso As Object) As List(Of Integer)
            Dim ids As New List(Of Integer)
            For Each fila As DataRow In Recursos.Comun.Datos.Select("up_fe_Cursos_CursosPlataforma_Select", "IdCurso", idCurso).Rows
                ids.Add(CInt(fila("IdCursoPlataforma")))
            Next
            Return ids
        End Function

        Private Function MatriculaAlumno(ByVal self As SelfUsersMgmt, ByVal idCursoAlumno As Integer) As Boolean
            Dim matricula As DataRow = Recursos.Comun.Datos.SelectRegistro("up_fe_CursosAlumnos_Select", "@IdCursoAlumno", idCursoAlumno)
            Dim alumno As DataRow = Recursos.Comun.Datos.SelectRegistro("up_fe_Alumnos_Select", "@IdAlumno", matricula("IdAlumno"))
            ' La plataforma devuelve el id que ya tenía el usuario si su login existe.
            Dim idUsuario As Integer = self.SOAPAddUser(CStr(alumno("UsuarioWeb")), Recursos.Comun.Datos.CogeTextoSinNulos(alumno("ClaveWeb")), CStr(matricula("NombreCompletoAlumno")), Recursos.Comun.Datos.CogeTextoSinNulos(alumno("Email")))
            Recursos.Comun.Datos.Execute("up_fe_Alumnos_Update_IdPlataformaAlumno", "@IdAlumno", alumno("IdAlumno"), "@IdPlataformaAlumno", idUsuario)
            For Each idCursoPlataforma As Integer In CursosPlataforma(matricula("IdCurso"))
                self.SOAPEnrolUser(idUsuario, idCursoPlataforma)
            Next
            Recursos.Comun.Datos.Execute("up_fe_CursosAlumnos_Update_MatriculadoPlataforma", "@IdCursoAlumno", idCursoAlumno, "@MatriculadoPlataforma", 1)
            Return True
        End Function

        Private Function DesmatriculaAlumno(ByVal self As SelfUsersMgmt, ByVal idCursoAlumno As Integer) As Boolean
            Dim matricula As DataRow = Recursos.Comun.Datos.SelectRegistro("up_fe_CursosAlumnos_Select", "@IdCursoAlumno", idCursoAlumno)
            Dim alumno As DataRow = Recursos.Comun.Datos.SelectRegistro("up_fe_Alumnos_Select", "@IdAlumno", matricula("IdAlumno"))
            ' Sin usuario de plataforma no hay nada de lo que desmatricular.
            If alumno.IsNull("IdPlataformaAlumno") Then Return False
            For Each idCursoPlataforma As Integer In CursosPlataforma(matricula("IdCurso"))
                self.SOAPUnenrolUser(CInt(alumno("IdPlataformaAlumno")), idCursoPlataforma)
            Next
            Recursos.Comun.Datos.Execute("up_fe_CursosAlumnos_Update_MatriculadoPlataforma", "@IdCursoAlumno", idCursoAlumno, "@MatriculadoPlataforma", 0)
            Return True
        End Function

        Private Function AltaDocente(ByVal self As SelfUsersMgmt, ByVal idCursoDocente As Integer) As Boolean
            Dim cursoDocente As DataRow = Recursos.Comun.Datos.SelectRegistro("up_fe_CursosDocentes_Select", "@IdCursoDocente", idCursoDocente)
            Dim docente As DataRow = Recursos.Comun.Datos.SelectRegistro("up_fe_Docentes_Select", "@IdDocente", cursoDocente("IdDocente"))
            Dim idUsuario As Integer = self.SOAPAddUser(CStr(docente("UsuarioWeb")), Recursos.Comun.Datos.CogeTextoSinNulos(docente("ClaveWeb")), CStr(cursoDocente("NombreCompleto")), Recursos.Comun.Datos.CogeTextoSinNulos(cursoDocente("Email")))
            For Each idCursoPlataforma As Integer In CursosPlataforma(cursoDocente("IdCurso"))
                self.SOAPAddMgmtTeach(idUsuario, idCursoPlataforma)
            Next
            Recursos.Comun.Datos.Execute("up_fe_CursosDocentes_Update_AltaPlataforma", "@IdCursoDocente", idCursoDocente, "@AltaPlataforma", 1)
            Return True
        End Function

#End Region

    End Module

End Namespace
