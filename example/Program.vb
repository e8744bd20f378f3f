''' <summary>
''' Builds a typed dataset of one client's files in memory and prints each file, using a placeholder
''' when the description is null. Rows are added both through the all-arguments add method and
''' through a new row filled field by field. It then looks up one row by key and removes another.
''' Finally it saves the dataset with its schema to a temporary XML file and reads it back into a
''' fresh instance to count the rows.
''' </summary>
Module Program

    Sub Main()
        Dim ds As New ClientesArchivosDataSet()
        Dim archivos = ds.ClientesArchivos
        Dim cliente = Guid.NewGuid()
        Dim operador = Guid.NewGuid()
        Dim contrato = archivos.AddClientesArchivosRow(Guid.NewGuid(), cliente, "Contrato firmado", "/clientes/docs", "contrato.pdf", operador, #2026-12-01#)
        Dim factura = archivos.AddClientesArchivosRow(Guid.NewGuid(), cliente, "Factura de diciembre", "/clientes/docs", "factura.pdf", operador, #2026-12-10#)
        ' This row never sets Descripcion, so that column stays null; the print loop checks
        ' IsDescripcionNull first because reading the typed property on a null column throws.
        Dim foto = archivos.NewClientesArchivosRow()
        foto.Id = Guid.NewGuid()
        foto.ClienteId = cliente
        foto.Path = "/clientes/fotos"
        foto.Archivo = "dni.jpg"
        foto.OperadorId = operador
        foto.Fecha = #2026-12-15#
        archivos.AddClientesArchivosRow(foto)

        For Each row As ClientesArchivosDataSet.ClientesArchivosRow In archivos
            Console.WriteLine("{0,-14}{1,-24}{2:yyyy-MM-dd}", row.Archivo, If(row.IsDescripcionNull(), "(sin descripción)", row.Descripcion), row.Fecha)
        Next

        Console.WriteLine("Encontrado por Id: " & archivos.FindById(contrato.Id).Archivo)
        archivos.RemoveClientesArchivosRow(factura)
        Console.WriteLine("Archivos tras borrar factura.pdf: " & archivos.Count)

        Dim file = Path.Combine(Path.GetTempPath(), "clientes-archivos.xml")
        ' WriteSchema embeds the table definition so ReadXml can rebuild it; three rows were added
        ' and factura was removed, so the reloaded count printed is 2.
        ds.WriteXml(file, XmlWriteMode.WriteSchema)
        Dim leido As New ClientesArchivosDataSet()
        leido.ReadXml(file)
        Console.WriteLine("Guardado en " & file & "; filas leídas: " & leido.ClientesArchivos.Count)
    End Sub

End Module
