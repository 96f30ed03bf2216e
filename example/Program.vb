''' <summary>
''' Builds a typed dataset with two rows, looks one up by Id and writes the dataset to a temp XML
''' file with its schema. It then reads the file into a fresh dataset and prints each row. One row
''' is added with every field in column order. The other is filled field by field, so it leaves
''' several columns unset.
''' </summary>
Module Program
    Sub Main()
        Dim titulos As New TitulosModoStockDataSet()
        Dim operador = Guid.NewGuid()
        titulos.TitulosModoStock.AddTitulosModoStockRow(1, "Unidades", "UN", "Stock por unidad", 1, Date.Today, 1, operador, Date.Today, 1, operador)
        ' NewTitulosModoStockRow returns a detached row. Fields not assigned below stay unset
        ' until the row is added with the single-row overload.
        Dim kilos = titulos.TitulosModoStock.NewTitulosModoStockRow()
        kilos.Id = 2
        kilos.Nombre = "Kilos"
        kilos.Abreviatura = "KG"
        kilos.Prioridad = 2
        titulos.TitulosModoStock.AddTitulosModoStockRow(kilos)

        Console.WriteLine($"FindById(2): {titulos.TitulosModoStock.FindById(2).Nombre}")

        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "TitulosModoStock.xml")
        titulos.WriteXml(path, XmlWriteMode.WriteSchema)
        Dim leidos As New TitulosModoStockDataSet()
        leidos.ReadXml(path)
        Console.WriteLine($"Read back from {path}:")
        For Each row As TitulosModoStockDataSet.TitulosModoStockRow In leidos.TitulosModoStock
            ' The kilos row never sets Descripcion, so this check is needed: the typed getter
            ' throws StrongTypingException when the column holds DBNull.
            Dim descripcion = If(row.IsDescripcionNull(), "(no description)", row.Descripcion)
            Console.WriteLine($"  {row.Id} {row.Nombre} [{row.Abreviatura}] priority {row.Prioridad}: {descripcion}")
        Next
    End Sub
End Module
