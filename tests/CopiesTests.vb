''' <summary>
''' Checks that copying a FacturasCompraDataSet keeps its typed classes. A data set Clone and a
''' table Clone come back empty but still typed, so AddFactura works on them. A table Copy carries
''' the rows of NewDataSet with identical item arrays. A second test shows that the typed
''' FacturasCompra property returns Nothing once the table is removed from Tables, rather than a
''' stale reference.
''' </summary>
Public Class CopiesTests

    <Fact>
    Sub ClonesAndCopiesKeepTheTypedClasses()
        Dim ds As FacturasCompraDataSet = NewDataSet()

        Dim dataSetClone = CType(ds.Clone(), FacturasCompraDataSet)
        Assert.Equal(0, dataSetClone.FacturasCompra.Count)
        Assert.Same(dataSetClone.Tables("FacturasCompra"), dataSetClone.FacturasCompra)
        Assert.Equal("00000001", AddFactura(dataSetClone.FacturasCompra, 1, "00000001").NumeroComprobante)

        Dim tableClone = CType(ds.FacturasCompra.Clone(), FacturasCompraDataSet.FacturasCompraDataTable)
        Assert.Equal(0, tableClone.Count)
        Assert.Equal(New Date(2026, 11, 2), AddFactura(tableClone, 1, "00000001").FechaComprobante)

        Dim tableCopy = CType(ds.FacturasCompra.Copy(), FacturasCompraDataSet.FacturasCompraDataTable)
        AssertSameRows(ds.FacturasCompra, tableCopy)
        Assert.Equal(7, tableCopy(1).PuntoVenta)
    End Sub

    <Fact>
    Sub RemovingTheTableLeavesTheTypedPropertyEmpty()
        Dim ds As New FacturasCompraDataSet()
        ds.Tables.Remove("FacturasCompra")
        Assert.Null(ds.FacturasCompra)
    End Sub

End Class
