''' <summary>
''' Round-trips the typed data set and table through WriteXml and ReadXml, XmlSerializer and
''' BinaryFormatter, comparing rows against NewDataSet, whose second row carries nulls. Both
''' SchemaSerializationMode values are tried, and binary remoting format separately, checking that
''' the copy's FacturasCompra property is the typed table held in Tables. Other tests cover schema
''' registration in an XmlSchemaSet and ReadXml rejecting an invoice without its PuntoVenta.
''' </summary>
Public Class SerializationTests

    <Fact>
    Sub WriteXmlWithSchemaReadsBackTheSameValues()
        Dim ds As FacturasCompraDataSet = NewDataSet()
        Dim xml As New StringWriter()
        ' WriteSchema puts the schema ahead of the data; row 1's null FechaVencimiento must still
        ' read back as null.
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)

        Dim copy As New FacturasCompraDataSet()
        copy.ReadXml(New StringReader(xml.ToString()))

        AssertSameRows(ds.FacturasCompra, copy.FacturasCompra)
        Assert.True(copy.FacturasCompra(1).IsFechaVencimientoNull())
    End Sub

    <Fact>
    Sub XmlSerializerRoundTripsInBothSchemaModes()
        For Each mode As SchemaSerializationMode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds As FacturasCompraDataSet = NewDataSet()
            ' IncludeSchema and ExcludeSchema change what the serializer writes, yet both must
            ' rebuild the same rows.
            ds.SchemaSerializationMode = mode
            Dim serializer As New XmlSerializer(GetType(FacturasCompraDataSet))
            Dim xml As New StringWriter()
            serializer.Serialize(xml, ds)

            Dim copy = CType(serializer.Deserialize(New StringReader(xml.ToString())), FacturasCompraDataSet)

            AssertSameRows(ds.FacturasCompra, copy.FacturasCompra)
        Next
    End Sub

    <Fact>
    Sub TypedSchemasAreAddedToASchemaSetOnce()
        Dim dataSetFirst As New XmlSchemaSet()
        FacturasCompraDataSet.GetTypedDataSetSchema(dataSetFirst)
        ' Repeated calls, and the table-level call on the same set, must not add the schema again,
        ' so the set stays at one entry.
        FacturasCompraDataSet.GetTypedDataSetSchema(dataSetFirst)
        FacturasCompraDataSet.FacturasCompraDataTable.GetTypedTableSchema(dataSetFirst)
        Assert.Equal(1, dataSetFirst.Count)

        Dim tableFirst As New XmlSchemaSet()
        Dim type As XmlSchemaComplexType = FacturasCompraDataSet.FacturasCompraDataTable.GetTypedTableSchema(tableFirst)
        FacturasCompraDataSet.FacturasCompraDataTable.GetTypedTableSchema(tableFirst)
        Assert.Equal(1, tableFirst.Count)
        ' The returned table type carries an attribute fixed to "FacturasCompraDataTable", and the
        ' set holds the data set's namespace.
        Assert.Contains(type.Attributes.Cast(Of XmlSchemaAttribute)(), Function(a) a.FixedValue = "FacturasCompraDataTable")
        Assert.True(tableFirst.Contains(New FacturasCompraDataSet().Namespace))
    End Sub

    <Fact>
    Sub BinaryFormatterRoundTripsInBothSchemaModes()
        For Each mode As SchemaSerializationMode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds As FacturasCompraDataSet = NewDataSet()
            ds.SchemaSerializationMode = mode
            Dim copy As FacturasCompraDataSet = BinaryRoundTrip(ds)

            ' After binary deserialization the table must still be the typed class and the same
            ' instance that the typed property returns.
            Assert.IsType(Of FacturasCompraDataSet.FacturasCompraDataTable)(copy.FacturasCompra)
            Assert.Same(copy.Tables("FacturasCompra"), copy.FacturasCompra)
            AssertSameRows(ds.FacturasCompra, copy.FacturasCompra)
        Next
    End Sub

    <Fact>
    Sub BinaryRemotingFormatKeepsTheTypedTable()
        Dim ds As FacturasCompraDataSet = NewDataSet()
        ds.RemotingFormat = SerializationFormat.Binary
        Dim copy As FacturasCompraDataSet = BinaryRoundTrip(ds)

        Assert.Same(copy.Tables("FacturasCompra"), copy.FacturasCompra)
        AssertSameRows(ds.FacturasCompra, copy.FacturasCompra)
        ' Removing the table through Tables must also clear the typed property on the deserialized
        ' copy.
        copy.Tables.Remove(copy.FacturasCompra)
        Assert.Null(copy.FacturasCompra)
    End Sub

    <Fact>
    Sub BinaryFormatterRoundTripsAStandaloneTable()
        Dim ds As FacturasCompraDataSet = NewDataSet()
        Dim copy As FacturasCompraDataSet.FacturasCompraDataTable = BinaryRoundTrip(ds.FacturasCompra)

        AssertSameRows(ds.FacturasCompra, copy)
        Assert.Equal(7, copy(1).PuntoVenta)
        Assert.True(copy(1).IsImporteIVANull())
    End Sub

    <Fact>
    Sub ReadXmlRefusesAnInvoiceWithoutItsPuntoVenta()
        Dim xml As New StringWriter()
        NewDataSet().WriteXml(xml)
        ' Deleting the PuntoVenta element of the row with punto de venta 7 leaves that required
        ' column null, so ReadXml must throw ConstraintException.
        Dim broken As String = Text.RegularExpressions.Regex.Replace(xml.ToString(), "<PuntoVenta>7</PuntoVenta>", "")

        Assert.Throws(Of ConstraintException)(Sub() Call New FacturasCompraDataSet().ReadXml(New StringReader(broken)))
    End Sub

    Private Function BinaryRoundTrip(Of T)(ByVal graph As T) As T
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, graph)
        ' Serialize leaves the stream at its end, so it is rewound before Deserialize reads it.
        stream.Position = 0
        Return CType(formatter.Deserialize(stream), T)
    End Function

End Class
