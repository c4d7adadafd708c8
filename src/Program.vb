''' <summary>
''' Prints the connection string held in application settings to the console.
''' </summary>
Module Program
    Sub Main()
        Console.WriteLine(My.Settings.NorthwindConnectionString)
    End Sub
End Module
