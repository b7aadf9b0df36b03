''' <summary>
''' Holds a flat set of auto-implemented properties with no validation or behavior. CodInst and
''' InsPadre are both Integer and Descto is a Double. The eight Boolean properties read False until
''' assigned.
''' </summary>
Public Class SainstaDetails
    Public Property CodInst As Integer
    Public Property Descrip As String
    Public Property CodAlte As String
    Public Property Nivel As Integer
    Public Property InsPadre As Integer
    Public Property Descto As Double
    Public Property DEsComp As Boolean
    Public Property DEsSeri As Boolean
    Public Property DEsLote As Boolean
    Public Property DEsComi As Boolean
    Public Property DEsCorrel As Boolean
    Public Property DigitosC As Boolean
    Public Property DEsTabla As Boolean
    Public Property TipoIns As Boolean
    Public Property Evento As String
End Class
