' Exposes the value of a numeric control as a student count, while every load, save and
' initialization hook of the base form is overridden to do nothing. Validation checks nothing and
' succeeds.
#Region " Options "

Option Explicit On
Option Strict On

#End Region

#Region " Imports "

Imports Recursos
Imports Recursos.Comun
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.Datos
Imports Recursos.Comun.Cadenas

Imports System.Drawing
Imports System.Windows.Forms

#End Region

Public Class ImportarExcelAlumnosModiForm
    Inherits IntecoFormModi20

#Region " Declaraciones "

#End Region

#Region " Propiedades "

    Public ReadOnly Property NumeroAlumnos() As Integer
        Get
            ' Convert.ToInt32 turns the control's value into an Integer, so the value must fit in
            ' Integer range.
            Return Convert.ToInt32(Me.uxnudNumeroAlumnos.Valor)
        End Get
    End Property

#End Region

#Region " Métodos "

    Public Overrides Function CargarDatos() As System.Data.DataTable
        ' Returns an empty table, so there is no bound data to load.
        Return New System.Data.DataTable
    End Function

    Public Overrides Sub CargarControles()
    End Sub

    Public Overrides Sub PostInicializacion()
    End Sub

    Public Overrides Function ValidarDatos() As Boolean
        Dim validado As Boolean
        Try

            validado = True

        Catch ex As Exception
            validado = False
            ControlErrores.Log(ex, Me)
        End Try
        Return validado
    End Function

    ''' <summary>
    ''' Adds nothing to enlaces, so the chosen count is available only through NumeroAlumnos.
    ''' </summary>
    Public Overrides Sub GuardarDatos(ByRef enlaces As GestorEnlaces)
    End Sub

    Public Overrides Sub GuardarOtrosDatos()
    End Sub

#End Region

End Class
