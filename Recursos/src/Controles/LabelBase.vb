Imports System.ComponentModel

Namespace Recursos

    ''' <summary>
    ''' Base de los controles con etiqueta: la etiqueta, el control del valor y el campo y el
    ''' parámetro a los que se enlaza el valor.
    ''' </summary>
    Public MustInherit Class LabelBase
        Inherits ControlCompuesto

#Region "Declaraciones"
        Public Enum EstiloControl
            Alto
            Buscador
            Buscar
            CampoNoEditable_Requerido
            [Default]
            Doble
            Estandar
            EstiloNormal
            EstiloSeleccionFlechaCargaAlMostrar
            EtiquetaArriba
            Extendido
            Extenso
            Fijo
            Fila
            FormularioMaestroDetalle
            GB
            Generico
            Horizontal
            InteliPlus
            Labels
            Lista
            MantenerCodigo_y_descripcion
            Moderno
            Multiline
            Multilinea
            NORMAL
            Ninguno
            NoDefinido
            Numerico
            Obligatorio
            Predeterminado
            Redondo
            Resaltado
            SoloLectura
            SoloTextoGalvaraLabelText
            TextBox
            Texto
            TextoLibre
            TipoLabelTextBox
            Variable
            Vertical
            cboG
            txtG
        End Enum

        Public Enum EstiloControlEtiqueta
            Arriba
            [Default]
            Estandar
            EstiloInterno
            EtiquetaMismosColores
            G
            Generica
            Izquierda
            Moderna
            NORMAL
            Ninguno
            NoDefinido
            None
            Predeterminado
            PredeterminadoVertical
            Superior
            Vertical
        End Enum
#End Region

        Protected Sub New()
            MyBase.New(New Label() With {.Name = "uxlblEtiqueta", .AutoSize = True})
        End Sub

#Region "Propiedades"
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Label As Label
            Get
                Return CType(Cabecera, Label)
            End Get
        End Property

        ''' <summary>
        ''' Texto de la etiqueta.
        ''' </summary>
        Public Property Texto As String
            Get
                Return Label.Text
            End Get
            Set(value As String)
                Label.Text = value
            End Set
        End Property

        Public Property Estilo As EstiloControl
        Public Property EstiloEtiqueta As EstiloControlEtiqueta

        ''' <summary>
        ''' Columna del registro que muestra el control.
        ''' </summary>
        Public Property NombreCampo As String

        ''' <summary>
        ''' Parámetro del procedimiento que recibe el valor al guardar.
        ''' </summary>
        Public Property NombreParametro As String

        ''' <summary>
        ''' El formulario pone el valor del campo al leer el registro.
        ''' </summary>
        Public Property AutoCubrir As Boolean = True

        ''' <summary>
        ''' El formulario envía el valor en NombreParametro al guardar.
        ''' </summary>
        Public Property AutoGuardar As Boolean = True
#End Region

    End Class

End Namespace
