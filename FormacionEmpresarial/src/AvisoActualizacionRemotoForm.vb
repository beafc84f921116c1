' Shows a warning with a countdown that starts at 30 and updates a label once per second, and
' closes the form when the count reaches zero or when Aceptar is clicked. The timer is created on
' Load and stopped and disposed when the form closes.
Option Explicit On
Option Strict On
Imports System.Windows.Forms
Imports System.Drawing

Public Class AvisoActualizacionRemotoForm
	Inherits Recursos.Comun.ControlUX.GalvaraFormAvisoActualizacionRemoto

#Region "Declaraciones"
       Private myDataTable As DataTable
       Private iContador As Integer = 30
#End Region

#Region "Eventos"

	Private Sub AvisoActualizacionRemotoForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Try
			uxPictureBox.Image = CType(Recursos.Declaraciones.GLOBAL_ResourceManager.GetObject("Atencion"), Image)

			myTimer = New Timer
			myTimer.Interval = 1000
			myTimer.Enabled = True
		Catch ex As Exception
			Recursos.Comun.ControlErrores.Log(ex, Me)
		End Try
	End Sub


	Private WithEvents myTimer As Windows.Forms.Timer
	''' <summary>
	''' The label shows the count before it is decremented. Tick n shows 31 − n, so Close is
	''' requested on the 31st tick.
	''' </summary>
	Private Sub myTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles myTimer.Tick
		If iContador = 0 Then
			Me.Close()
		End If
		uxlblContador.Text = CStr(iContador) & " seg."
		iContador -= 1
	End Sub

	Private Sub uxbtnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxbtnAceptar.Click
		Me.Close()
	End Sub

	Private Sub AvisoActualizacionRemotoForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
		' The check covers a Load that failed before the timer was created.
		If myTimer IsNot Nothing Then
			myTimer.Stop()
			myTimer.Dispose()
		End If
	End Sub

#End Region

End Class
