' Designer-managed half of a partial form class that derives from GalvaraFormModi and declares its
' filter controls and two sets of grid columns, one set suffixed Asignados and the other
' Disponibles.
Imports Recursos
Imports Recursos.Tools
Imports Recursos.Validaciones
Imports Recursos.ConstantesWeb
Imports Recursos.Tools.ExpresionesRegulares

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AgrupacionesModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so that any method in this class with a Handles clause on these filters
    ''' is attached whenever the field is assigned.
    ''' </summary>
    Friend WithEvents uxfltEncuestasRealizadaPor As Recursos.FiltroCombo
    Friend WithEvents uxfltEncuestasNombre As Recursos.FiltroText
    ''' <summary>
    ''' The assigned set has six columns; it adds the two id columns with Accion and Agrupacion in
    ''' their names.
    ''' </summary>
    Friend WithEvents uxColumnEncIdEncuestaAccionAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnEncIdEncuestaAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnEncIdAgrupacionAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnEncEncuestaAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnEncAsociadoATextoAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnEncRealizadoPorTextoAsignados As System.Windows.Forms.DataGridViewColumn
    ''' <summary>
    ''' The available set has four columns, the assigned set minus those two ids.
    ''' </summary>
    Friend WithEvents uxColumnEncIdEncuestaDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnEncEncuestaDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnEncAsociadoATextoDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnEncRealizadoPorTextoDisponibles As System.Windows.Forms.DataGridViewColumn

    ''' <summary>
    ''' Holds Nothing until code in the class assigns a table.
    ''' </summary>
    Private myDataTable As DataTable

End Class
