''' <summary>
''' Carries a single Decimal value, factor, which reads as zero until assigned.
''' </summary>
Public Class SaconfDetails
    Public Property factor As Decimal
End Class
