' Records two credits of a client, finds one and writes the dataset as XML.
Module Program
    Sub Main()
        Dim ds As New ClientesMontosFavorDataSet()
        Dim credits = ds.ClientesMontosFavor
        Dim cliente = Guid.NewGuid()

        ' All 18 column values, in table column order, go through the positional overload.
        credits.AddClientesMontosFavorRow(Guid.NewGuid(), Guid.NewGuid(), cliente, #2026-12-01#, 1, "A-0001-00000001",
            "Nota de crédito", 1500D, 0D, #2026-12-31#, Guid.NewGuid(), "Devolución", #2026-12-01#, 1, Guid.NewGuid(),
            #2026-12-01#, 1, Guid.NewGuid())

        Dim row = credits.NewClientesMontosFavorRow()
        ' Only the five columns that refuse DBNull are set; the others stay empty.
        row.Id = Guid.NewGuid()
        row.ClienteId = cliente
        row.FechaComprobante = #2026-12-05#
        row.TipoComprobanteId = 2
        row.LCN = "B-0001-00000002"
        credits.AddClientesMontosFavorRow(row)

        Dim found = credits.FindById(row.Id)
        ' Importe was never set on this row, so reading it directly would throw; IsImporteNull
        ' routes to the fallback text.
        Console.WriteLine("Credit {0}: {1}", found.LCN, If(found.IsImporteNull(), "no amount", found.Importe.ToString()))
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
