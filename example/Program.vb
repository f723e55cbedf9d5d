' Usage example: adds one transport a name given, looks the first up by Id and writes the dataset as XML.
Module Program
    Sub Main(args As String())
        If args.Length = 0 Then
            Console.WriteLine("usage: dotnet run --project example -- NOMBRE [NOMBRE ...]")
            Return
        End If
        Dim ds As New TransportesDataSet
        For Each nombre In args
            Dim row = ds.Transportes.NewTransportesRow()
            row.Id = Guid.NewGuid()
            row.Nombre = nombre
            row.FechaAlta = Today
            ds.Transportes.AddTransportesRow(row)
        Next
        Dim first = ds.Transportes.FindById(ds.Transportes(0).Id)
        Console.WriteLine($"{first.Nombre} ({ds.Transportes.Count} transportes)")
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
