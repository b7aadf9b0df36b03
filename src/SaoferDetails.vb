''' <summary>
''' Stores its values as auto-properties only. FechaE and FechaV are String properties, so their
''' text is kept as given with no parsing, and unset strings read as Nothing.
''' </summary>
Public Class SaoferDetails
    Public Property NumeroD As String
    Public Property Descrip As String
    Public Property TipoOfe As Integer
    Public Property Activo As Boolean
    Public Property Autori As String
    Public Property Respon As String
    Public Property FechaE As String
    Public Property FechaV As String
    Public Property Frecuencia As String
    Public Property Evento As String
End Class
