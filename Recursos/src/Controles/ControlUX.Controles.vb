Namespace Recursos.Comun

    Partial Public Module ControlUX

        ''' <summary>
        ''' Formulario que se abre para elegir un registro (buscadores LabelBuscar y FiltroBuscar).
        ''' </summary>
        Public Interface IRegistroSeleccionable
            Property ModoSeleccion As Boolean
            ReadOnly Property RegistroSeleccionado As DataRow
        End Interface

        ''' <summary>
        ''' Forma en que un combo busca el elemento a seleccionar.
        ''' </summary>
        Public Enum ModoSeleccionLista
            AceptaMultiple
            Auto
            Cargado
            Combo
            Defecto
            DropDownList
            Estandar
            IdCargaTexto
            IdNegativoPorDefecto
            IdValor
            IndexValue
            Indice
            Nada
            Ninguno
            NoSeleccionarEnLista
            ObtenerNodoVivo
            OnTextChanged
            Ordenado
            POR_CLAVE_PRIMARIA
            Pasar
            Patron
            SegunOrigen
            Seleccion1
            SeleccionAPrimerResultado
            Simple
            TextValue
            Texto
            TextoExacto
            Todos
            TodosActivos
            UnoSeleccionado
            id
        End Enum

    End Module

End Namespace
