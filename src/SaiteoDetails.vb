''' <summary>
''' Holds its values in auto-implemented properties with no logic. Monto, Comision, Desde and Hasta
''' are Decimal, while TipoOfe, Medida and TipoAtr are Integer; all of these read as zero when
''' unset.
''' </summary>
Public Class SaiteoDetails
    Public Property NumeroD As String
    Public Property NroUnico As Integer
    Public Property CodItem As String
    Public Property TipoOfe As Integer
    Public Property Medida As Integer
    Public Property Monto As Decimal
    Public Property Comision As Decimal
    Public Property Desde As Decimal
    Public Property Hasta As Decimal
    Public Property TipoAtr As Integer
    Public Property EsUnid As Boolean
    Public Property Evento As String
End Class
