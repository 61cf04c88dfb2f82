''' <summary>
''' Fills a CuentasMovimientosDataSet with two movements: one given all 24 values positionally, one
''' given only its four required fields. It then looks the first up by its generated Id, lists every
''' row and prints the whole set as XML with its schema inline.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New CuentasMovimientosDataSet()
        Dim movimientos = ds.CuentasMovimientos

        movimientos.AddCuentasMovimientosRow(1001, 1, New Date(2026, 12, 1), 1, "Aprobado", 2, Guid.NewGuid(), 1, 1, "0001-00000042", New Date(2026, 12, 31), "Venta de mercadería", 1500D, 0D, "R-12", New Date(2026, 12, 2), 1, Guid.NewGuid(), Date.Now, Guid.NewGuid(), 1, Date.Now, Guid.NewGuid(), 1)

        ' Only the four required fields are set, so every other column of this row stays null.
        Dim pago = movimientos.NewCuentasMovimientosRow()
        pago.CuentaId = 1001
        pago.TipoMovimientoId = 2
        pago.FechaMovimiento = New Date(2026, 12, 10)
        pago.MonedaId = 1
        movimientos.AddCuentasMovimientosRow(pago)

        ' -1 is the Id the table generated for the first row added above.
        Dim hallado = movimientos.FindById(-1)
        Console.WriteLine("FindById(-1): cuenta {0}, {1}, débito {2}", hallado.CuentaId, hallado.Descripcion, hallado.Debito)
        For Each movimiento As CuentasMovimientosDataSet.CuentasMovimientosRow In movimientos
            Console.WriteLine("Movimiento {0}: cuenta {1}, tipo {2}, fecha {3:yyyy-MM-dd}, moneda {4}", movimiento.Id, movimiento.CuentaId, movimiento.TipoMovimientoId, movimiento.FechaMovimiento, movimiento.MonedaId)
        Next

        ' WriteSchema puts the schema in the output, so a reader can rebuild the typed columns
        ' without this class.
        ds.WriteXml(Console.Out, XmlWriteMode.WriteSchema)
        Console.WriteLine()
    End Sub
End Module
