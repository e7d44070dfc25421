Imports Xunit

''' <summary>
''' xUnit facts checking that each stat record stores its properties independently.
''' </summary>
Public Class StatTests
    <Fact>
    Public Sub ExpertiseKeepsEachValueApart()
        Dim info As New ExpertiseInfo With {.Rating = 120, .Value = 26, .Percent = 6.5, .Additional = 4}
        ' Only Value changes here, and the asserts confirm the other three keep their initializer
        ' values.
        info.Value = 30
        Assert.Equal(120, info.Rating)
        Assert.Equal(30, info.Value)
        Assert.Equal(6.5, info.Percent)
        Assert.Equal(4, info.Additional)
    End Sub

    <Fact>
    Public Sub HasteReadsZeroUntilSet()
        ' A fresh record is expected to read zero for both properties before any assignment.
        Dim info As New HasteRatingInfo()
        Assert.Equal(0, info.HasteRating)
        Assert.Equal(0.0, info.HastePercentage)
        info.HasteRating = 300
        info.HastePercentage = 9.14
        Assert.Equal(300, info.HasteRating)
        Assert.Equal(9.14, info.HastePercentage)
    End Sub
End Class
