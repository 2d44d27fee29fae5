' Example: fills a PRECIOSACTDataSet, writes it with its schema to an XML file, reads it back and prints it.
Module Program
    Sub Main(args As String())
        Dim path = If(args.Length > 0, args(0), "precios.xml")
        Dim precios As New PRECIOSACTDataSet()
        precios.PRECIOSACT.AddPRECIOSACTRow(Guid.NewGuid(), 10.5D, 12.75D, 13.1F, 10.2F, Date.Today, "A001")
        precios.PRECIOSACT.AddPRECIOSACTRow(Guid.NewGuid(), 20D, 24.9D, 25.5F, 19.8F, Date.Today, "B002")
        precios.WriteXml(path, XmlWriteMode.WriteSchema)

        Dim leidos As New PRECIOSACTDataSet()
        leidos.ReadXml(path)
        For Each row As PRECIOSACTDataSet.PRECIOSACTRow In leidos.PRECIOSACT
            Console.WriteLine($"{row.Cod}: compra {row.PrecioCompraTitulo}, venta {row.PrecioVentaTitulo}, {row.FeGr:d}")
        Next
    End Sub
End Module
