''' <summary>
''' Holds one Boolean flag, False until assigned, which a public property reads and writes without
''' checks.
''' </summary>
Public Class EtiquetaInformativa

  Private bDesplegado As Boolean
  Public Property Desplegado() As Boolean
    Get
      Return bDesplegado
    End Get
    Set(ByVal value As Boolean)
      bDesplegado = value
    End Set
  End Property

End Class
