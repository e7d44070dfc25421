''' <summary>
''' Holds four independent values: the whole numbers Additional, Rating and Value, and the
''' fractional Percent. Each property simply reads or writes its protected field, with no checks and
''' no link to the others, so values are stored as given, start at zero, and subclasses can bypass
''' the properties.
''' </summary>
Public Class ExpertiseInfo
    Protected _Additional As Integer
    Public Property Additional() As Integer
        Get
            Return _Additional
        End Get
        Set(ByVal value As Integer)
            _Additional = value
        End Set
    End Property

    Protected _Percent As Double
    Public Property Percent() As Double
        Get
            Return _Percent
        End Get
        Set(ByVal value As Double)
            _Percent = value
        End Set
    End Property

    Protected _Rating As Integer
    Public Property Rating() As Integer
        Get
            Return _Rating
        End Get
        Set(ByVal value As Integer)
            _Rating = value
        End Set
    End Property

    Protected _Value As Integer
    Public Property Value() As Integer
        Get
            Return _Value
        End Get
        Set(ByVal value As Integer)
            _Value = value
        End Set
    End Property
End Class
