''' <summary>
''' Exercises the typed stock dataset and its table with xUnit facts. Most facts start from Filled,
''' which gives a fresh dataset with one fully set row and one key-only row, and verify with
''' AssertFilledRows, so a change to Filled's rows must be mirrored there. The facts cover lookups
''' by the key (Libro_Id, CodSuc), null handling of the optional columns, typed row events, Clone
''' and Copy, and round trips through XML files, XmlSerializer and BinaryFormatter. Each fact builds
''' its own dataset, so none depends on another's state.
''' </summary>
Public Class TempComparacionStockDataSetTests

    ''' <summary>
    ''' Fixed Guid, so both Filled rows and every lookup share one Libro_Id and the rows differ only
    ''' by CodSuc.
    ''' </summary>
    Private Shared ReadOnly Libro As Guid = New Guid("6f1c2a54-0b1e-4d7a-9c3e-2f5b8a1d4e70")
    Private Shared ReadOnly Fecha As Date = New Date(2026, 3, 1)

    ' One row with every column set, one with every optional column null.
    Private Shared Function Filled() As TempComparacionStockDataSet
        Dim ds As New TempComparacionStockDataSet()
        ds.TempComparacionStock.AddTempComparacionStockRow(Libro, 1, 10S, 8S, 9S, Fecha, Fecha.AddDays(2))
        Dim vacia = ds.TempComparacionStock.NewTempComparacionStockRow()
        vacia.Libro_Id = Libro
        vacia.CodSuc = 2
        ds.TempComparacionStock.AddTempComparacionStockRow(vacia)
        Return ds
    End Function

    ''' <summary>
    ''' Checks a table against what Filled put in it: exactly two rows, the full one read back
    ''' column by column, and the key-only one with all five optional columns null.
    ''' </summary>
    Private Shared Sub AssertFilledRows(ByVal t As TempComparacionStockDataTable)
        Assert.Equal(2, t.Count)
        Dim llena = t.FindByLibro_IdCodSuc(Libro, 1)
        ' Filled passed 10, 8, 9 in that order, so the Add overload's Short parameters map to
        ' StkPr, StkCn, StkAud.
        Assert.Equal(New Short() {10S, 8S, 9S}, New Short() {llena.StkPr, llena.StkCn, llena.StkAud})
        Assert.Equal(Fecha, llena.FeGr)
        Assert.Equal(Fecha.AddDays(2), llena.FeGrAud)
        Dim vacia = t.FindByLibro_IdCodSuc(Libro, 2)
        Assert.True(vacia.IsStkPrNull() AndAlso vacia.IsStkCnNull() AndAlso vacia.IsStkAudNull() AndAlso vacia.IsFeGrNull() AndAlso vacia.IsFeGrAudNull())
    End Sub

    <Fact>
    Public Sub FillAndRead()
        Dim t = Filled().TempComparacionStock
        AssertFilledRows(t)
        ' Positional indexing follows insertion order, so t(0) is the CodSuc 1 row.
        Assert.Equal(Libro, t(0).Libro_Id)
        Assert.Equal(New Integer() {1, 2}, New Integer() {t(0).CodSuc, t(1).CodSuc})
        Dim vistas As New List(Of TempComparacionStockRow)
        ' Enumeration must yield the same row objects, in the same order, as the indexer.
        For Each r As TempComparacionStockRow In t
            vistas.Add(r)
        Next
        Assert.Equal(New TempComparacionStockRow() {t(0), t(1)}, vistas)
    End Sub

    <Fact>
    Public Sub KeyFindsRowsAndRefusesDuplicatesAndMissingLibro()
        Dim t = Filled().TempComparacionStock
        Assert.Equal(2, t.FindByLibro_IdCodSuc(Libro, 2).CodSuc)
        ' A missing key returns Nothing instead of throwing, whether CodSuc or Libro_Id is
        ' unknown.
        Assert.Null(t.FindByLibro_IdCodSuc(Libro, 3))
        Assert.Null(t.FindByLibro_IdCodSuc(Guid.NewGuid(), 1))

        ' Re-adding key (Libro, 1) breaks the key constraint, and a row without Libro_Id fails
        ' because that column refuses null.
        Assert.Throws(Of ConstraintException)(Sub() t.AddTempComparacionStockRow(Libro, 1, 0S, 0S, 0S, Fecha, Fecha))
        Dim sinLibro = t.NewTempComparacionStockRow()
        sinLibro.CodSuc = 3
        Assert.Throws(Of NoNullAllowedException)(Sub() t.AddTempComparacionStockRow(sinLibro))
        ' Neither failed add leaves a row behind, so the count stays at two.
        Assert.Equal(2, t.Count)
    End Sub

    <Fact>
    Public Sub OptionalColumnsAreNullUntilSetAndRefuseTypedReads()
        Dim r = Filled().TempComparacionStock.FindByLibro_IdCodSuc(Libro, 1)
        Assert.False(r.IsStkPrNull() OrElse r.IsStkCnNull() OrElse r.IsStkAudNull() OrElse r.IsFeGrNull() OrElse r.IsFeGrAudNull())
        r.SetStkPrNull()
        r.SetStkCnNull()
        r.SetStkAudNull()
        r.SetFeGrNull()
        r.SetFeGrAudNull()
        Assert.True(r.IsStkPrNull() AndAlso r.IsStkCnNull() AndAlso r.IsStkAudNull() AndAlso r.IsFeGrNull() AndAlso r.IsFeGrAudNull())
        ' Once a column is null, its typed getter throws StrongTypingException, so callers must
        ' test the matching Is...Null method first.
        Assert.Throws(Of StrongTypingException)(Function() r.StkPr)
        Assert.Throws(Of StrongTypingException)(Function() r.StkCn)
        Assert.Throws(Of StrongTypingException)(Function() r.StkAud)
        Assert.Throws(Of StrongTypingException)(Function() r.FeGr)
        Assert.Throws(Of StrongTypingException)(Function() r.FeGrAud)
    End Sub

    <Fact>
    Public Sub RemoveRaisesTypedRowEvents()
        Dim t = New TempComparacionStockDataSet().TempComparacionStock
        Dim log As New List(Of String)
        Dim filas As New List(Of TempComparacionStockRow)
        ' Records each event's name, action and row, so both the order of events and the row
        ' identity can be checked.
        Dim anotar = Sub(nombre As String, e As TempComparacionStockRowChangeEvent)
                         log.Add(nombre & " " & e.Action.ToString())
                         filas.Add(e.Row)
                     End Sub
        AddHandler t.TempComparacionStockRowChanging, Sub(s, e) anotar("Changing", e)
        AddHandler t.TempComparacionStockRowChanged, Sub(s, e) anotar("Changed", e)
        AddHandler t.TempComparacionStockRowDeleting, Sub(s, e) anotar("Deleting", e)
        AddHandler t.TempComparacionStockRowDeleted, Sub(s, e) anotar("Deleted", e)

        Dim r = t.AddTempComparacionStockRow(Libro, 1, 1S, 1S, 1S, Fecha, Fecha)
        t.RemoveTempComparacionStockRow(r)

        Assert.Equal(0, t.Count)
        Assert.Null(t.FindByLibro_IdCodSuc(Libro, 1))
        ' Adding raises Changing then Changed with action Add; removing raises Deleting then
        ' Deleted with action Delete.
        Assert.Equal(New String() {"Changing Add", "Changed Add", "Deleting Delete", "Deleted Delete"}, log)
        Assert.All(filas, Sub(f) Assert.Same(r, f))
    End Sub

    <Fact>
    Public Sub CloneAndCopyStayTyped()
        Dim ds = Filled()
        ' The mode is set before cloning and copying to show that both carry it over.
        ds.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.ExcludeSchema

        Dim cln = Assert.IsType(Of TempComparacionStockDataSet)(ds.Clone())
        ' The clone's typed property must point at its own table found by name; Clone copies
        ' structure only, so that table is empty.
        Assert.Same(cln.Tables("TempComparacionStock"), cln.TempComparacionStock)
        Assert.Equal(0, cln.TempComparacionStock.Count)
        Assert.Equal(Global.System.Data.SchemaSerializationMode.ExcludeSchema, cln.SchemaSerializationMode)

        Dim cpy = Assert.IsType(Of TempComparacionStockDataSet)(ds.Copy())
        AssertFilledRows(cpy.TempComparacionStock)
        Assert.Equal(Global.System.Data.SchemaSerializationMode.ExcludeSchema, cpy.SchemaSerializationMode)

        ' Copying the table alone also yields the typed table class with both rows.
        AssertFilledRows(Assert.IsType(Of TempComparacionStockDataTable)(ds.TempComparacionStock.Copy()))
    End Sub

    <Fact>
    Public Sub RemovingTheTableClearsTheTypedProperty()
        Dim ds As New TempComparacionStockDataSet()
        ds.Tables.Remove(ds.TempComparacionStock)
        ' Removing the table from Tables makes the typed property return Nothing.
        Assert.Null(ds.TempComparacionStock)
    End Sub

    <Fact>
    Public Sub XmlFilesRoundTrip()
        Dim archivo = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
        Try
            ' The file is written with its schema and read into a fresh typed dataset; the same is
            ' then repeated for the table alone.
            Filled().WriteXml(archivo, XmlWriteMode.WriteSchema)
            Dim ds As New TempComparacionStockDataSet()
            ds.ReadXml(archivo)
            AssertFilledRows(ds.TempComparacionStock)

            Filled().TempComparacionStock.WriteXml(archivo, XmlWriteMode.WriteSchema)
            Dim otro As New TempComparacionStockDataSet()
            otro.TempComparacionStock.ReadXml(archivo)
            AssertFilledRows(otro.TempComparacionStock)
        Finally
            File.Delete(archivo)
        End Try
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTripsBothSchemaModes()
        Dim serializer As New XmlSerializer(GetType(TempComparacionStockDataSet))
        ' Both schema modes are round tripped, covering output written with and without the
        ' schema.
        For Each modo In {Global.System.Data.SchemaSerializationMode.IncludeSchema, Global.System.Data.SchemaSerializationMode.ExcludeSchema}
            Dim ds = Filled()
            ds.SchemaSerializationMode = modo
            Dim texto As New StringWriter()
            serializer.Serialize(texto, ds)
            Dim back = CType(serializer.Deserialize(New StringReader(texto.ToString())), TempComparacionStockDataSet)
            AssertFilledRows(back.TempComparacionStock)
        Next

        Dim xs As New XmlSchemaSet()
        ' Each schema getter runs twice on one set, and the set must still hold a single schema
        ' for the dataset's namespace.
        TempComparacionStockDataSet.GetTypedDataSetSchema(xs)
        TempComparacionStockDataSet.GetTypedDataSetSchema(xs)
        TempComparacionStockDataTable.GetTypedTableSchema(xs)
        TempComparacionStockDataTable.GetTypedTableSchema(xs)
        Assert.Equal(1, xs.Schemas(New TempComparacionStockDataSet().Namespace).Count)
    End Sub

    Private Shared Function FormatterRoundTrip(Of T)(ByVal value As T) As T
#Disable Warning SYSLIB0011
        Dim formatter As New BinaryFormatter()
        Using ms As New MemoryStream()
            formatter.Serialize(ms, value)
            ' The stream is rewound so that deserializing reads from the first byte written.
            ms.Position = 0
            Return CType(formatter.Deserialize(ms), T)
        End Using
#Enable Warning SYSLIB0011
    End Function

    <Fact>
    Public Sub BinaryFormatterRoundTripsDataSetAndTable()
        For Each modo In {Global.System.Data.SchemaSerializationMode.IncludeSchema, Global.System.Data.SchemaSerializationMode.ExcludeSchema}
            Dim ds = Filled()
            ds.SchemaSerializationMode = modo
            AssertFilledRows(FormatterRoundTrip(ds).TempComparacionStock)
        Next
        ' The table on its own must survive a formatter round trip as well.
        AssertFilledRows(FormatterRoundTrip(Filled().TempComparacionStock))
    End Sub

End Class
