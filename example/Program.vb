' Reads a FacturasCompraDataSet from an XML file and prints its invoices and totals.
Module Program

    Function Main(ByVal args() As String) As Integer
        ' Exactly one argument, the XML path, is accepted; any other count prints the usage line
        ' and exits with code 1.
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: mono Example.exe FILE.xml")
            Return 1
        End If
        Dim ds As New FacturasCompraDataSet()
        ' A read failure, such as a bad file or a row that breaks a column constraint, is reported
        ' by its message alone and exits with code 1 instead of escaping as an unhandled
        ' exception.
        Try
            ds.ReadXml(args(0))
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
        ' Invariant culture keeps dates as yyyy-MM-dd and amounts with a period separator whatever
        ' the machine's locale.
        Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
        Dim neto As Decimal = 0
        Dim iva As Decimal = 0
        For Each row As FacturasCompraDataSet.FacturasCompraRow In ds.FacturasCompra
            Dim line As String = row.PuntoVenta & "-" & row.NumeroComprobante & "  " & row.FechaComprobante.ToString("yyyy-MM-dd", inv)
            ' Null amounts print as an empty field, because reading a null typed column throws
            ' StrongTypingException.
            line &= "  neto " & If(row.IsImporteNetoNull(), "", row.ImporteNeto.ToString("0.00", inv))
            line &= "  IVA " & If(row.IsImporteIVANull(), "", row.ImporteIVA.ToString("0.00", inv))
            If Not row.IsFechaVencimientoNull() Then line &= "  vence " & row.FechaVencimiento.ToString("yyyy-MM-dd", inv)
            ' Null amounts are left out of the totals, so a row whose IVA is null adds only its
            ' neto.
            If Not row.IsImporteNetoNull() Then neto += row.ImporteNeto
            If Not row.IsImporteIVANull() Then iva += row.ImporteIVA
            Console.WriteLine(line)
        Next
        Console.WriteLine(ds.FacturasCompra.Count & " facturas  neto " & neto.ToString("0.00", inv) & "  IVA " & iva.ToString("0.00", inv))
        Return 0
    End Function

End Module
