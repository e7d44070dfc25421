''' <summary>
''' Fills an expertise record and a haste record from six command-line arguments, then echoes every
''' field to the console.
''' </summary>
Module Program
    Sub Main(args As String())
        ' Indexes 0-3 feed expertise and 4-5 feed haste, so fewer than six arguments throws
        ' IndexOutOfRangeException.
        Dim expertise As New ExpertiseInfo With {.Rating = args(0), .Value = args(1), .Percent = args(2), .Additional = args(3)}
        Dim haste As New HasteRatingInfo With {.HasteRating = args(4), .HastePercentage = args(5)}
        Console.WriteLine("Expertise: rating {0}, value {1}, percent {2}, additional {3}", expertise.Rating, expertise.Value, expertise.Percent, expertise.Additional)
        Console.WriteLine("Haste: rating {0}, percentage {1}", haste.HasteRating, haste.HastePercentage)
    End Sub
End Module
