''' <summary>
''' Pairs a fractional HastePercentage with a whole-number HasteRating. Neither is checked or
''' derived from the other, both start at zero, and subclasses may set the protected fields
''' directly.
''' </summary>
Public Class HasteRatingInfo
    Protected _HastePercentage As Double
    Public Property HastePercentage() As Double
        Get
            Return _HastePercentage
        End Get
        Set(ByVal value As Double)
            _HastePercentage = value
        End Set
    End Property

    Protected _HasteRating As Integer
    Public Property HasteRating() As Integer
        Get
            Return _HasteRating
        End Get
        Set(ByVal value As Integer)
            _HasteRating = value
        End Set
    End Property
End Class
