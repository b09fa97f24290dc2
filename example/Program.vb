''' <summary>
''' Builds a batch data set in memory, adds two rows for one operator without giving NroLote, finds
''' the second by its key of -2, prints its type and number range, and then writes the whole data
''' set as XML to the console.
''' </summary>
Module Program

    Sub Main()
        Dim ds As New LoteFacturaDataSet()
        Dim operador As New Guid("0f8fad5b-d9cb-469f-a165-70867728950e")
        ds.LoteFactura.AddLoteFacturaRow(1, operador, "A", 3, 1, 500, 1, 1, New Date(2026, 12, 1), 1, operador, New Date(2026, 12, 1), 1, operador)
        ds.LoteFactura.AddLoteFacturaRow(1, operador, "B", 3, 1, 1000, 1, 1, New Date(2026, 12, 1), 1, operador, New Date(2026, 12, 1), 1, operador)
        Dim lote = ds.LoteFactura.FindByNroLote(-2)
        Console.WriteLine("Lote " & lote.NroLote & ": tipo " & lote.Tipo & ", del " & lote.NroDesde & " al " & lote.NroHasta)
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub

End Module
