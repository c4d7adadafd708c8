''' <summary>
''' Executes the program with console output captured and checks the printed setting.
''' </summary>
Public Class ProgramTests
    <Fact>
    Public Sub MainPrintsNorthwindConnectionString()
        Dim output As New IO.StringWriter()
        Console.SetOut(output)
        AppDomain.CurrentDomain.ExecuteAssemblyByName("App")
        ' Trim drops the line break that WriteLine appends.
        Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Northwind.mdb", output.ToString().Trim())
    End Sub
End Class
