''' <summary>
''' Builds a typed stock dataset with three rows that share one Libro_Id, finds one of them by its
''' two-part key and prints it, then writes the whole dataset to the console as XML.
''' </summary>
Module Program

    Sub Main()
        Dim ds As New TempComparacionStockDataSet()
        Dim stock = ds.TempComparacionStock
        Dim libro = Guid.NewGuid()
        stock.AddTempComparacionStockRow(libro, 1, 12S, 10S, 11S, New Date(2026, 3, 1), New Date(2026, 3, 2))
        stock.AddTempComparacionStockRow(libro, 2, 4S, 4S, 4S, New Date(2026, 3, 1), New Date(2026, 3, 3))
        ' The row is built field by field, so StkAud and both dates stay null, and the print below
        ' must test IsStkAudNull before reading StkAud.
        Dim sinAuditar = stock.NewTempComparacionStockRow()
        sinAuditar.Libro_Id = libro
        sinAuditar.CodSuc = 3
        sinAuditar.StkPr = 7S
        stock.AddTempComparacionStockRow(sinAuditar)

        Dim fila = stock.FindByLibro_IdCodSuc(libro, 3)
        Console.WriteLine("Sucursal {0}: StkPr {1}, StkAud {2}", fila.CodSuc, fila.StkPr,
                          If(fila.IsStkAudNull(), "sin auditar", fila.StkAud.ToString()))
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub

End Module
