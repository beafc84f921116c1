' Customizes an inherited list form: before display it strips the new, modify, view and delete
' buttons from the general toolbar, and it binds toolbar buttons to action methods by storing an
' EventHandler in each button's Tag.
Imports Recursos.Comun

Public Class AccionesFormativasForm

    ''' <summary>
    ''' Formulario inicializado. Aquí pueden personalizarse cosas antes de que haya 
    ''' sido mostrado
    ''' </summary>
    Public Overrides Sub PreInicializacion()

        Try

            ' Runs before the form is shown, so these buttons never appear; any exception is
            ' logged instead of halting setup.
            EliminaBotonBarra(uxToolStripGeneral, uxToolStripButtonNuevo)
            EliminaBotonBarra(uxToolStripGeneral, uxToolStripButtonModificar)
            EliminaBotonBarra(uxToolStripGeneral, uxToolStripButtonVer)
            EliminaBotonBarra(uxToolStripGeneral, uxToolStripButtonEliminar)

        Catch ex As Exception
            ControlErrores.Log(ex, Me, True, "[PreInicializacion]")
        End Try

    End Sub
   
    Public Overrides Sub EstablecerManejadoresAcciones()
        ' The base call comes first so the Tag values set below replace any it assigned to these
        ' buttons.
        MyBase.EstablecerManejadoresAcciones()

        uxToolStripButtonNuevo.Tag = New EventHandler(AddressOf Nuevo)
        uxToolStripButtonVer.Tag = New EventHandler(AddressOf Ver)
        uxToolStripButtonModificar.Tag = New EventHandler(AddressOf Modificar)
        uxToolStripButtonEliminar.Tag = New EventHandler(AddressOf Eliminar)
        uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)
        uxToolStripButtonFiltrar.Tag = New EventHandler(AddressOf Filtrar)
        uxToolStripButtonBuscar.Tag = New EventHandler(AddressOf Buscar)
    End Sub

End Class
