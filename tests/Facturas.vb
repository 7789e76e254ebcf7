' Builds the invoices that the tests work on.
Module Facturas

    ''' <summary>
    ''' Adds a fully filled row with fresh Guids and fixed dates and amounts, so rows differ only by
    ''' punto de venta and number; the LCN column becomes "LCN-" plus the number, e.g.
    ''' "LCN-00001234".
    ''' </summary>
    Function AddFactura(ByVal table As FacturasCompraDataSet.FacturasCompraDataTable, ByVal puntoVenta As Integer, ByVal numero As String) As FacturasCompraDataSet.FacturasCompraRow
        Return table.AddFacturasCompraRow(Guid.NewGuid(), Guid.NewGuid(), 1, Guid.NewGuid(), "LCN-" & numero, Guid.NewGuid(), puntoVenta, numero, "Mercaderia",
                                          New Date(2026, 11, 2), New Date(2026, 12, 2), 1000.5D, 210.11D, "sin observaciones", 3,
                                          New Date(2026, 11, 3, 9, 30, 0), 4, Guid.NewGuid(), New Date(2026, 11, 4), 5, Guid.NewGuid())
    End Function

    Function NewDataSet() As FacturasCompraDataSet
        Dim ds As New FacturasCompraDataSet()
        ' The first row, with punto de venta 2, keeps every column set.
        AddFactura(ds.FacturasCompra, 2, "00001234")
        ' The second row, with punto de venta 7, has FechaVencimiento and ImporteIVA nulled so
        ' that copies and round trips must carry nulls; AcceptChanges then marks both rows
        ' Unchanged before tests copy or serialize them.
        Dim row As FacturasCompraDataSet.FacturasCompraRow = AddFactura(ds.FacturasCompra, 7, "00000088")
        row.SetFechaVencimientoNull()
        row.SetImporteIVANull()
        ds.AcceptChanges()
        Return ds
    End Function

    Sub AssertSameRows(ByVal expected As FacturasCompraDataSet.FacturasCompraDataTable, ByVal actual As FacturasCompraDataSet.FacturasCompraDataTable)
        Assert.Equal(expected.Count, actual.Count)
        For i As Integer = 0 To expected.Count - 1
            ' Comparing ItemArray checks every column value in column order, DBNull included.
            Assert.Equal(expected(i).ItemArray, actual(i).ItemArray)
        Next
    End Sub

End Module
