''' <summary>
''' Exercises the typed FacturasCompra table and row API. Rows are added both through AddFactura and
''' by filling a NewFacturasCompraRow, then indexed, enumerated in insertion order and removed.
''' Typed properties are read back alongside the Is...Null and Set...Null pairs, and the tests show
''' that Id, PuntoVenta and FechaComprobante refuse null. The typed row-change events are checked as
''' well. Each test builds its own fresh data set, so no state is shared between them.
''' </summary>
Public Class RowsTests

    <Fact>
    Sub AddsListsAndRemovesInvoices()
        Dim table = New FacturasCompraDataSet().FacturasCompra
        Dim first As FacturasCompraDataSet.FacturasCompraRow = AddFactura(table, 2, "00001234")
        ' NewFacturasCompraRow only creates a detached row with the table's columns; the row joins
        ' the table when it is passed to AddFacturasCompraRow below, after the required columns
        ' are set.
        Dim second As FacturasCompraDataSet.FacturasCompraRow = table.NewFacturasCompraRow()
        second.Id = Guid.NewGuid()
        second.PuntoVenta = 7
        second.NumeroComprobante = "00000088"
        second.FechaComprobante = New Date(2026, 11, 20)
        table.AddFacturasCompraRow(second)

        Assert.Equal(2, table.Count)
        Assert.Same(first, table(0))
        Assert.Same(second, table(1))
        Assert.Equal("LCN-00001234", table(0).LCN)
        Dim numeros As New List(Of String)
        For Each row As FacturasCompraDataSet.FacturasCompraRow In table
            numeros.Add(row.PuntoVenta & "-" & row.NumeroComprobante)
        Next
        ' Enumeration follows insertion order, giving "2-00001234" and then "7-00000088".
        Assert.Equal({"2-00001234", "7-00000088"}, numeros)

        table.RemoveFacturasCompraRow(first)
        Assert.Equal(1, table.Count)
        ' Removing the first row shifts the second down to index 0.
        Assert.Same(second, table(0))
    End Sub

    <Fact>
    Sub TypedFieldsReadBackAndNullsAreReported()
        Dim table = New FacturasCompraDataSet().FacturasCompra
        Dim row As FacturasCompraDataSet.FacturasCompraRow = AddFactura(table, 2, "00001234")
        Dim id As Guid = Guid.NewGuid()
        row.Id = id
        row.TipoComprobante = 6
        row.Concepto = "Fletes"
        row.FechaVencimiento = New Date(2027, 1, 31)
        row.ImporteNeto = 99.99D
        Assert.Equal(id, row.Id)
        Assert.Equal(6, row.TipoComprobante)
        Assert.Equal("Fletes", row.Concepto)
        Assert.Equal(New Date(2027, 1, 31), row.FechaVencimiento)
        Assert.Equal(99.99D, row.ImporteNeto)
        Assert.False(row.IsImporteNetoNull())

        row.SetImporteNetoNull()
        row.SetFechaVencimientoNull()
        row.SetOperadorModificacionIdNull()
        Assert.True(row.IsImporteNetoNull())
        Assert.True(row.IsFechaVencimientoNull())
        Assert.True(row.IsOperadorModificacionIdNull())
        ' Reading a null typed column throws StrongTypingException, whose message names the column
        ' in quotes, instead of returning a default value.
        Assert.Contains("'ImporteNeto'", Assert.Throws(Of StrongTypingException)(Function() row.ImporteNeto).Message)
        Assert.Contains("'FechaVencimiento'", Assert.Throws(Of StrongTypingException)(Function() row.FechaVencimiento).Message)
        Assert.Contains("'OperadorModificacionId'", Assert.Throws(Of StrongTypingException)(Function() row.OperadorModificacionId).Message)
    End Sub

    <Fact>
    Sub IdPuntoVentaAndFechaComprobanteRefuseNull()
        ' Each column gets its own fresh table, so a failed add in one pass cannot leave a row
        ' behind for the next.
        For Each column As String In {"Id", "PuntoVenta", "FechaComprobante"}
            Dim table = New FacturasCompraDataSet().FacturasCompra
            Dim row As FacturasCompraDataSet.FacturasCompraRow = table.NewFacturasCompraRow()
            row.Id = Guid.NewGuid()
            row.PuntoVenta = 2
            row.FechaComprobante = New Date(2026, 11, 2)
            ' The string indexer bypasses the typed setters, so DBNull can be stored before the
            ' add; the null check runs in AddFacturasCompraRow, which throws and leaves the table
            ' empty.
            row(column) = DBNull.Value
            Assert.Throws(Of NoNullAllowedException)(Sub() table.AddFacturasCompraRow(row))
            Assert.Equal(0, table.Count)
        Next
    End Sub

    <Fact>
    Sub RaisesTypedRowEvents()
        Dim table = New FacturasCompraDataSet().FacturasCompra
        Dim seen As New List(Of String)
        Dim rows As New List(Of FacturasCompraDataSet.FacturasCompraRow)
        ' Builds one handler per event, tagged with its name, so the shared log records the order
        ' in which the events fire.
        Dim record = Function(name As String) New FacturasCompraDataSet.FacturasCompraRowChangeEventHandler(
            Sub(sender, e)
                Assert.Same(table, sender)
                seen.Add(name & " " & e.Action.ToString())
                rows.Add(e.Row)
            End Sub)
        AddHandler table.FacturasCompraRowChanging, record("Changing")
        AddHandler table.FacturasCompraRowChanged, record("Changed")
        AddHandler table.FacturasCompraRowDeleting, record("Deleting")
        AddHandler table.FacturasCompraRowDeleted, record("Deleted")

        Dim row As FacturasCompraDataSet.FacturasCompraRow = AddFactura(table, 2, "00001234")
        row.ImporteNeto = 5D
        row.Delete()

        ' Adding fires Changing then Changed with Add; setting ImporteNeto on an attached row
        ' fires them with Change; Delete fires Deleting then Deleted. All six events carry the
        ' same row.
        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen)
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub

End Class
