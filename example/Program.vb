''' <summary>
''' Builds an in-memory OrdenesPagoDataSet and adds two orders through the full-argument
''' AddOrdenesPagoRow, with voucher numbers 0001-00000101 and 0001-00000102. It adds a third order
''' from NewOrdenesPagoRow with only some fields set, keeping its Id beforehand. It then finds that
''' order by Id and prints its Concepto, its Importe and whether FechaAnulacion is null. Finally it
''' writes the whole dataset to the console as XML.
''' </summary>
Module Program

    Sub Main()
        Dim ds As New OrdenesPagoDataSet()
        Dim hoy = Date.Today
        Dim buscada = Guid.NewGuid()

        For numero = 101 To 102
            ds.OrdenesPago.AddOrdenesPagoRow(Guid.NewGuid(), 1, hoy, "LCN-1", "A", "0001-00000" & numero, 3, Guid.NewGuid(), "Alquiler", True, 1, 10, 1, hoy,
                                             1000D, 0D, 1210D, 0D, hoy, Guid.NewGuid(), 1, hoy, Guid.NewGuid(), hoy, Guid.NewGuid(), 1)
        Next

        Dim orden = ds.OrdenesPago.NewOrdenesPagoRow()
        orden.Id = buscada
        orden.SucursalId = 2
        orden.Fecha = hoy
        orden.ProveedorId = Guid.NewGuid()
        orden.Concepto = "Electricidad"
        orden.SubTotal = 500D
        orden.Importe = 605D
        ds.OrdenesPago.AddOrdenesPagoRow(orden)

        Dim encontrada = ds.OrdenesPago.FindById(buscada)
        Console.WriteLine("Orden {0}: {1}, importe {2}", encontrada.Id, encontrada.Concepto, encontrada.Importe)
        Console.WriteLine("FechaAnulacion es nula: {0}", encontrada.IsFechaAnulacionNull())

        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub

End Module
