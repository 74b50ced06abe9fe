''' <summary>
''' Fills a typed minutes data set with two rows, prints the row found by sno 2, then writes the
''' whole set to the console as XML.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New MINUTESDataSet()
        ds.MINUTES.AddMINUTESRow(1, "Budget", New Date(2026, 3, 4), "+447700900123", "Approved")
        ds.MINUTES.AddMINUTESRow(2, "Hiring", New Date(2026, 3, 11), "0123", "Two posts")

        Dim row = ds.MINUTES.FindBysno(2)
        Console.WriteLine($"{row.sno}: {row.Agenda} on {row.dateOfMeeting:yyyy-MM-dd}, {row.mobileNumber}: {row.Minutes}")

        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
