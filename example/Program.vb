''' <summary>
''' Shows the typed detail table end to end. It builds one dataset and adds two lines for the same
''' remito: the first through the all-values add method, the second through a new typed row filled
''' field by field. It then finds a line by its key and shows that a reused key is refused. Finally
''' it writes the whole set to an XML file with its schema and lists what reading it into a fresh
''' dataset gives back.
''' </summary>
Module Program

    Sub Main()
        Dim remito As New RemitosVentaDetalleDataSet()
        Dim lineas = remito.RemitosVentaDetalle
        Dim remitoVentaId = New Guid("7f0c1d2e-0000-4000-8000-000000000001")
        Dim operador = New Guid("7f0c1d2e-0000-4000-8000-0000000000aa")
        Dim hoy = New Date(2026, 12, 15)

        ' The positional add takes fifteen values; the tests show that the seventh lands in
        ' PrecioVenta and the fifteenth in PrecioBase.
        lineas.AddRemitosVentaDetalleRow(New Guid("7f0c1d2e-0000-4000-8000-000000000011"), remitoVentaId, New Guid("7f0c1d2e-0000-4000-8000-000000000101"), 2, 0, 800D, 1200D, hoy, 1, operador, hoy, 1, operador, 0, 1200D)
        Dim segunda = lineas.NewRemitosVentaDetalleRow()
        segunda.Id = New Guid("7f0c1d2e-0000-4000-8000-000000000012")
        segunda.RemitoVentaId = remitoVentaId
        segunda.TituloId = New Guid("7f0c1d2e-0000-4000-8000-000000000102")
        segunda.CntPr = 1
        segunda.PrecioVenta = 950D
        segunda.Descuento = 10
        ' Columns left unset here, PrecioBase among them, keep whatever the new row started with;
        ' the lookup below reports that state.
        lineas.AddRemitosVentaDetalleRow(segunda)
        Console.WriteLine("Lines in the delivery note: " & lineas.Count)

        Dim encontrada = lineas.FindById(segunda.Id)
        Console.WriteLine("Found " & encontrada.Id.ToString() & ": title " & encontrada.TituloId.ToString() & ", " & encontrada.CntPr & " x " & encontrada.PrecioVenta & ", discount " & encontrada.Descuento & "%, base price set: " & Not encontrada.IsPrecioBaseNull())

        Try
            ' Id is the table's primary key, so adding a line whose Id already exists throws, and
            ' the table keeps its two lines.
            lineas.AddRemitosVentaDetalleRow(segunda.Id, remitoVentaId, segunda.TituloId, 1, 0, 0D, 950D, hoy, 1, operador, hoy, 1, operador, 0, 950D)
        Catch ex As ConstraintException
            Console.WriteLine("Repeated Id refused: " & ex.Message)
        End Try

        Dim archivo = Path.Combine(Path.GetTempPath(), "RemitosVentaDetalle.xml")
        remito.WriteXml(archivo, XmlWriteMode.WriteSchema)
        Console.WriteLine("Wrote " & archivo & " (" & New FileInfo(archivo).Length & " bytes)")

        Dim leido As New RemitosVentaDetalleDataSet()
        ' Because the file embeds its schema, the fresh dataset reads the lines back into its
        ' typed table.
        leido.ReadXml(archivo)
        Console.WriteLine("Read back " & leido.RemitosVentaDetalle.Count & " lines:")
        For Each linea As RemitosVentaDetalleDataSet.RemitosVentaDetalleRow In leido.RemitosVentaDetalle
            Console.WriteLine("  " & linea.Id.ToString() & " remito " & linea.RemitoVentaId.ToString() & " qty " & linea.CntPr & " price " & linea.PrecioVenta)
        Next
    End Sub

End Module
