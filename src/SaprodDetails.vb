''' <summary>
''' Holds its values in auto-implemented properties with no behavior or validation. The six price
''' properties, Tax and CantEmpaq use Decimal, while Existen, ExUnidad, Peso and Volumen use Double,
''' so moving values between these two groups needs a Decimal–Double conversion. Unset numbers read
''' as zero, Booleans as False and strings as Nothing.
''' </summary>
Public Class SaprodDetails
     Public Property CodProd As String
     Public Property Descrip As String
     Public Property Descripcion As String
     Public Property Marca As String
     Public Property CodInst As Integer
     Public Property Activo As Boolean
     Public Property Precio1 As Decimal
     Public Property Precio2 As Decimal
     Public Property Precio3 As Decimal
     Public Property PrecioU1 As Decimal
     Public Property PrecioU2 As Decimal
     Public Property PrecioU3 As Decimal
     Public Property Tax As Decimal
     Public Property Existen As Double
     Public Property ExUnidad As Double
     Public Property EsExento As Boolean
     Public Property EsEmpaque As Boolean
     Public Property ExDecimal As Boolean
     Public Property EsOferta As Boolean
     Public Property Peso As Double
     Public Property Volumen As Double
     Public Property Unidad As String
     Public Property UndEmpaq As String
     Public Property CantEmpaq As Decimal
     Public Property Evento As String
End Class
