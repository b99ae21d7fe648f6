''' <summary>
''' Builds a typed dataset of card movements, adds one movement through the full-argument overload
''' and one through a row filled with only its required fields, then looks up, lists and round-trips
''' them through XML. Both rows go through the same table, so the read-back dataset should list the
''' same two movements.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New TarjetasMovimientosDataSet()
        Dim movimientos = ds.TarjetasMovimientos
        movimientos.AddTarjetasMovimientosRow(Guid.NewGuid(), 7, 3, Guid.NewGuid(), "0012-0345", Date.Today, 1500.5F, 1, 10, Date.Now, Guid.NewGuid(), 1, Date.Now, Guid.NewGuid(), 1)
        Dim cupon = movimientos.NewTarjetasMovimientosRow()
        cupon.CajaMovimientoId = Guid.NewGuid()
        cupon.TarjetaId = 8
        cupon.LoteCupon = "0012-0346"
        cupon.Fecha = Date.Today
        cupon.Importe = 820
        movimientos.AddTarjetasMovimientosRow(cupon)

        ' As the tests assert, generated Ids run -1, -2, so -2 is the second movement.
        Console.WriteLine("Found by Id -2: lote/cupon " & movimientos.FindById(-2).LoteCupon)
        For Each row As TarjetasMovimientosDataSet.TarjetasMovimientosRow In movimientos
            ' The second row never set BancoId, so IsBancoIdNull is checked before reading it.
            Console.WriteLine(row.Id & ": tarjeta " & row.TarjetaId & ", " & row.LoteCupon & ", " & row.Importe & If(row.IsBancoIdNull(), ", no bank", ", bank " & row.BancoId))
        Next

        Dim xml As New StringWriter()
        ds.WriteXml(xml)
        Dim leido As New TarjetasMovimientosDataSet()
        leido.ReadXml(New StringReader(xml.ToString()))
        Console.WriteLine("Read back from XML: " & leido.TarjetasMovimientos.Count & " movements")
        For Each row As TarjetasMovimientosDataSet.TarjetasMovimientosRow In leido.TarjetasMovimientos
            Console.WriteLine(row.Id & ": " & row.LoteCupon & ", " & row.Importe)
        Next
    End Sub
End Module
