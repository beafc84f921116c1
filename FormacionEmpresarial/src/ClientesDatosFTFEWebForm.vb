' Automates a fixed walk through an employer web portal in an embedded WebBrowser. Loading the
' form opens the site. Step methods then click the entry link, fill and submit the login fields,
' and accept the grouping page. Each step finds elements by id, shows a message and stops if one
' is missing, and advances myPaginaActual only after clicking. PaginaCargada waits for a page to
' finish loading.
Imports Recursos.Comun

Public Class ClientesDatosFTFEWebForm

#Region " Variables "

	''' <summary>
	''' Pages in visiting order; each step method sets the next value after its click.
	''' </summary>
	Private Enum PaginaActual
		Principal = 1
		Login = 2
		Agrupacion = 3
		Final = 4
	End Enum

	Private myDataTable As DataTable

	''' <summary>
	''' Starts at Principal because loading the form opens the site's main page.
	''' </summary>
	Private myPaginaActual As PaginaActual = PaginaActual.Principal

#End Region

#Region " Métodos de configuración de página "

	Private Sub PlantillaModiForm_Load( _
	 ByVal sender As System.Object, _
	 ByVal e As System.EventArgs _
	 ) Handles Me.Load

		Dim myUri As Uri

		myUri = New Uri("https://empresas.fundaciontripartita.org/default.aspx?AspxAutoDetectCookieSupport=1")

		Try

			CargaIconos(Me)

			' Ir al sitio
			uxWebBrowser.Url = myUri

		Catch ex As Exception

			Log(ex, Me)

		End Try

	End Sub

	''' <summary>
	''' Returns True once the browser is idle and the document is complete. Both loops measure from
	''' the same start time, so together they get two minutes. A caught exception falls through and
	''' returns the default False.
	''' </summary>
	Private Function PaginaCargada() As Boolean

		Try

			Dim myTime As DateTime
			Dim myResult As Boolean

			myTime = Date.Now

			myResult = True

			' Cargar página
			While uxWebBrowser.IsBusy

				' DoEvents keeps the message loop running so navigation can progress; without it
				' this loop would block the browser it waits on.
				Application.DoEvents()

				' No quedarse más de dos minutos
				If Date.Now > DateAdd(DateInterval.Minute, 2, myTime) Then
					myResult = False
					Exit While
				End If

			End While

			' A page can stop being busy before its document is complete, so both conditions are
			' awaited.
			While uxWebBrowser.ReadyState <> WebBrowserReadyState.Complete

				Application.DoEvents()

				' No quedarse más de dos minutos
				If Date.Now > DateAdd(DateInterval.Minute, 2, myTime) Then
					myResult = False
					Exit While
				End If

			End While

			Return myResult

		Catch ex As Exception

			Log(ex, Me)

		End Try

	End Function

#End Region

#Region " Métodos "

	Private Sub uxbtnRefrescar_Click( _
	  ByVal sender As System.Object, _
	  ByVal e As System.EventArgs _
	  ) Handles uxbtnRefrescar.Click

		Try

			' Reloads the current page but leaves myPaginaActual unchanged.
			uxWebBrowser.Refresh()

		Catch ex As Exception

			Log(ex, Me)

		End Try

	End Sub

	Private Sub PaginaPrincipal()

		Try

			Dim myObjHTMLElement As HtmlElement
			myObjHTMLElement = uxWebBrowser.Document.GetElementById("acsis")
			If myObjHTMLElement Is Nothing Then
				MsgBox("No existe el control acsis")
				Exit Sub
			End If
			' The click starts navigation asynchronously, so the state advances before the next
			' page has loaded.
			myObjHTMLElement.InvokeMember("click")
			myPaginaActual = PaginaActual.Login

		Catch ex As Exception

			Log(ex, Me)

		End Try

	End Sub

	Private Sub PaginaLogin()

		Try

			Dim myObjHTMLElement As HtmlElement
			' Credentials are filled only when the current page's scheme is https.
			If uxWebBrowser.Url Is Nothing OrElse uxWebBrowser.Url.Scheme <> Uri.UriSchemeHttps Then
				MsgBox("La página de acceso no se ha cargado por HTTPS")
				Exit Sub
			End If
			myObjHTMLElement = uxWebBrowser.Document.GetElementById("txtCif")
			If myObjHTMLElement Is Nothing Then
				MsgBox("No existe el control txtCif")
				Exit Sub
			End If
			myObjHTMLElement.SetAttribute("value", "B00000000")
			myObjHTMLElement = uxWebBrowser.Document.GetElementById("txtClave")
			If myObjHTMLElement Is Nothing Then
				MsgBox("No existe el control txtClave")
				Exit Sub
			End If
			myObjHTMLElement.SetAttribute("value", "CLAVE_ACCESO")
			myObjHTMLElement = uxWebBrowser.Document.GetElementById("botonImagenAceptar")
			If myObjHTMLElement Is Nothing Then
				MsgBox("No existe el control botonImagenAceptar")
				Exit Sub
			End If
			myObjHTMLElement.InvokeMember("click")
			' Reached only if all three elements exist; otherwise the state stays at Login and the
			' step can run again.
			myPaginaActual = PaginaActual.Agrupacion

		Catch ex As Exception

			Log(ex, Me)

		End Try

	End Sub

	Private Sub PaginaAgrupacion()

		Try

			Dim myObjHTMLElement As HtmlElement
			myObjHTMLElement = uxWebBrowser.Document.GetElementById("botonImagenAceptar")
			If myObjHTMLElement Is Nothing Then
				MsgBox("No existe el control botonImagenAceptar")
				Exit Sub
			End If
			myObjHTMLElement.InvokeMember("click")
			myPaginaActual = PaginaActual.Final

		Catch ex As Exception

			Log(ex, Me)

		End Try

	End Sub

#End Region

End Class
