' Plays the calling program: Example.exe startDate startTime endDate endTime fileCount
Module Program
    Sub Main(args As String())
        Dim dialog As New TransformSOLVONIX3.Ergebnis()
        ' Fewer than five arguments throw IndexOutOfRangeException at the first missing index.
        dialog.StartDate = args(0)
        dialog.StartTime = args(1)
        dialog.EndDate = args(2)
        dialog.EndTime = args(3)
        dialog.count = args(4)
        ' Blocks until the dialog closes, so the values printed below are its final ones.
        dialog.ShowDialog()
        Console.WriteLine(dialog.StartDate)
        Console.WriteLine(dialog.StartTime)
        Console.WriteLine(dialog.EndDate)
        Console.WriteLine(dialog.EndTime)
        Console.WriteLine(dialog.count)
    End Sub
End Module
