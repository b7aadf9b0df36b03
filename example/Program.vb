''' <summary>
''' Reads a JSON array of records of the named class and writes them back as indented JSON.
''' Usage: dotnet run --project example -- SaprodDetails products.json
''' </summary>
Module Program
    Function Main(args As String()) As Integer
        Dim recordType = GetType(SaprodDetails).Assembly.GetType("DsWebMarketServices." & args(0))
        If recordType Is Nothing Then
            Console.Error.WriteLine("Unknown class: " & args(0))
            Return 1
        End If
        Dim records = JsonConvert.DeserializeObject(IO.File.ReadAllText(args(1)), GetType(List(Of )).MakeGenericType(recordType))
        Console.WriteLine(JsonConvert.SerializeObject(records, Formatting.Indented))
        Return 0
    End Function
End Module
