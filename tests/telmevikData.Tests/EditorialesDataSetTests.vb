Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports telmevik.Data
Imports Xunit

Public Class EditorialesDataSetTests

    ''' <summary>
    ''' A fixed Guid lets the round-trip tests compare operator ids by value after the data has been
    ''' copied.
    ''' </summary>
    Private Shared ReadOnly Operador As Guid = New Guid("11111111-2222-3333-4444-555555555555")

    ''' <summary>
    ''' Each call builds a new dataset holding one fully filled row with Id 1, so no test sees rows
    ''' another test added.
    ''' </summary>
    Private Shared Function Filled() As EditorialesDataSet
        Dim ds As New EditorialesDataSet()
        ds.Editoriales.AddEditorialesRow(1, "Norte", "Calle 1", "norte@example.org", "Ana", "111", "222",
                                         #2026-01-02#, 3, Operador, #2026-02-03#, 4, Guid.Empty)
        Return ds
    End Function

    ''' <summary>
    ''' A typed table built outside any dataset, with Nothing passed for the five text columns after
    ''' Nombre, used to check that a table serializes and is found by key on its own.
    ''' </summary>
    Private Shared Function Alone() As EditorialesDataSet.EditorialesDataTable
        Dim table As New EditorialesDataSet.EditorialesDataTable()
        table.AddEditorialesRow(5, "Solo", Nothing, Nothing, Nothing, Nothing, Nothing,
                                #2026-03-04#, 1, Operador, #2026-03-04#, 1, Operador)
        Return table
    End Function

    <Fact>
    Public Sub TypedSchema()
        Dim ds As New EditorialesDataSet()
        Assert.Equal("EditorialesDataSet", ds.DataSetName)
        Assert.Equal("http://tempuri.org/EditorialesDataSet.xsd", ds.Namespace)
        Dim t As EditorialesDataSet.EditorialesDataTable = ds.Editoriales
        Assert.Same(t, ds.Tables("Editoriales"))
        ' Thirteen types in column order, which is the same order as the AddEditorialesRow
        ' arguments, so a column added or moved in the schema breaks this comparison.
        Dim expected() As Type = {GetType(Integer), GetType(String), GetType(String), GetType(String), GetType(String),
                                  GetType(String), GetType(String), GetType(Date), GetType(Integer), GetType(Guid),
                                  GetType(Date), GetType(Integer), GetType(Guid)}
        Assert.Equal(expected, t.Columns.Cast(Of DataColumn)().Select(Function(c) c.DataType).ToArray())
        ' Id is the only key column. FindById and the duplicate refusal below depend on this.
        Assert.Equal({t.IdColumn}, t.PrimaryKey)
        Assert.True(t.IdColumn.Unique)
        Assert.False(t.IdColumn.AllowDBNull)
        ' Captions give the column names split into words.
        Assert.Equal("Operador Modificacion Id", t.OperadorModificacionIdColumn.Caption)
        Assert.Equal("Fecha Alta", t.FechaAltaColumn.Caption)
        ' Once the table is removed from Tables, the typed property returns Nothing instead of the
        ' table it returned before.
        ds.Tables.Remove(t)
        Assert.Null(ds.Editoriales)
    End Sub

    <Fact>
    Public Sub AddAndReadPublishers()
        Dim ds = Filled()
        ' Only Id and Nombre are set, and AddEditorialesRow still accepts the row with its other
        ' columns empty.
        Dim row = ds.Editoriales.NewEditorialesRow()
        row.Id = 2
        row.Nombre = "Sur"
        ds.Editoriales.AddEditorialesRow(row)
        Assert.Equal(2, ds.Editoriales.Count)
        ' The indexer returns typed rows, so columns read as properties with their own types and
        ' need no casts.
        Dim first = ds.Editoriales(0)
        Assert.Equal("norte@example.org", first.Email)
        Assert.Equal(#2026-02-03#, first.FechaModificacion)
        Assert.Equal(4, first.SucursalModificacionId)
        Assert.Equal(Operador, first.OperadorAltaId)
        Dim names As New List(Of String)
        ' Rows enumerate in the order they were added, Norte then Sur.
        For Each r As EditorialesDataSet.EditorialesRow In ds.Editoriales
            names.Add(r.Nombre)
        Next
        Assert.Equal({"Norte", "Sur"}, names.ToArray())
    End Sub

    <Fact>
    Public Sub FindPublisherAndRefuseDuplicateId()
        Dim ds = Filled()
        Assert.Equal("Norte", ds.Editoriales.FindById(1).Nombre)
        Assert.Null(ds.Editoriales.FindById(9))
        ' A second row with Id 1 breaks the unique key and throws ConstraintException. The count
        ' check after it shows the failed add leaves no row in the table.
        Assert.Throws(Of ConstraintException)(
            Sub() ds.Editoriales.AddEditorialesRow(1, "Otra", Nothing, Nothing, Nothing, Nothing, Nothing,
                                                   Date.Today, 0, Guid.Empty, Date.Today, 0, Guid.Empty))
        Assert.Equal(1, ds.Editoriales.Count)
    End Sub

    <Fact>
    Public Sub EmptyFields()
        Dim ds = Filled()
        Dim row = ds.Editoriales(0)
        Assert.False(row.IsEmailNull())
        row.SetEmailNull()
        Assert.True(row.IsEmailNull())
        ' Reading a property whose column is DBNull throws StrongTypingException instead of
        ' returning Nothing, so callers check IsEmailNull first.
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() row.Email)
        Assert.Equal("The value for column 'Email' in table 'Editoriales' is DBNull.", ex.Message)
    End Sub

    <Fact>
    Public Sub RemovePublisher()
        Dim ds = Filled()
        ' FindById returns the stored row itself, so it can go straight to RemoveEditorialesRow.
        ds.Editoriales.RemoveEditorialesRow(ds.Editoriales.FindById(1))
        Assert.Equal(0, ds.Editoriales.Count)
        Assert.Null(ds.Editoriales.FindById(1))
    End Sub

    <Fact>
    Public Sub TypedRowEvents()
        Dim ds = Filled()
        Dim t = ds.Editoriales
        Dim seen As New List(Of String)
        Dim rows As New List(Of EditorialesDataSet.EditorialesRow)
        ' Builds one handler per event. Each records the event name with e.Action and keeps e.Row.
        Dim log = Function(name As String) New EditorialesDataSet.EditorialesRowChangeEventHandler(
            Sub(sender, e)
                seen.Add($"{name} {e.Action}")
                rows.Add(e.Row)
            End Sub)
        AddHandler t.EditorialesRowChanging, log("Changing")
        AddHandler t.EditorialesRowChanged, log("Changed")
        AddHandler t.EditorialesRowDeleting, log("Deleting")
        AddHandler t.EditorialesRowDeleted, log("Deleted")
        ' The expected log pairs each step with a Changing and a Changed event. Adding gives Add,
        ' setting Nombre on the attached row gives Change at once, and removing gives Delete.
        ' Every event carries this same row instance.
        Dim row = t.NewEditorialesRow()
        row.Id = 2
        t.AddEditorialesRow(row)
        row.Nombre = "Sur"
        t.RemoveEditorialesRow(row)
        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change",
                      "Deleting Delete", "Deleted Delete"}, seen.ToArray())
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub

    <Fact>
    Public Sub CloneGivesTypedEmptyCopies()
        Dim ds = Filled()
        ' Clone copies the schema but no rows. The copy is still an EditorialesDataSet, so the
        ' DirectCast works and its typed table and key lookup are usable.
        Dim copy = DirectCast(ds.Clone(), EditorialesDataSet)
        Assert.Equal(0, copy.Editoriales.Count)
        Dim row = copy.Editoriales.NewEditorialesRow()
        row.Id = 7
        copy.Editoriales.AddEditorialesRow(row)
        Assert.Same(row, copy.Editoriales.FindById(7))
        ' A cloned table is likewise an empty EditorialesDataTable whose FindById works on its own
        ' rows.
        Dim table = DirectCast(ds.Editoriales.Clone(), EditorialesDataSet.EditorialesDataTable)
        Assert.Equal(0, table.Count)
        table.AddEditorialesRow(8, "Copia", Nothing, Nothing, Nothing, Nothing, Nothing,
                                Date.Today, 0, Guid.Empty, Date.Today, 0, Guid.Empty)
        Assert.Equal("Copia", table.FindById(8).Nombre)
    End Sub

    <Fact>
    Public Sub XmlRoundTrips()
        Dim ds = Filled()
        Dim text As New StringWriter()
        ' WriteSchema writes the schema with the data. ReadXml into a new typed dataset then
        ' restores the row, including the Guid column.
        ds.WriteXml(text, XmlWriteMode.WriteSchema)
        Dim back As New EditorialesDataSet()
        back.ReadXml(New StringReader(text.ToString()))
        Assert.Equal(Operador, back.Editoriales.FindById(1).OperadorAltaId)

        ' The same data also goes through XmlSerializer, once as a whole dataset and once as a
        ' table with no dataset.
        Assert.Equal("Calle 1", XmlRoundTrip(ds).Editoriales.FindById(1).Domicilio)
        Assert.Equal("Solo", XmlRoundTrip(Alone()).FindById(5).Nombre)
    End Sub

    ''' <summary>
    ''' Serializes the value to a string and reads it back with the same serializer, giving a new
    ''' object of type T.
    ''' </summary>
    Private Shared Function XmlRoundTrip(Of T)(value As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Dim text As New StringWriter()
        serializer.Serialize(text, value)
        Return DirectCast(serializer.Deserialize(New StringReader(text.ToString())), T)
    End Function

    <Fact>
    Public Sub SchemaExportAddsOnce()
        Dim xs As New XmlSchemaSet()
        ' The first call adds one schema to the empty set. Calling it again, and then calling the
        ' table's schema method, still leaves one schema in the set, under the dataset's
        ' namespace.
        Assert.NotNull(EditorialesDataSet.GetTypedDataSetSchema(xs))
        Assert.Equal(1, xs.Count)
        EditorialesDataSet.GetTypedDataSetSchema(xs)
        EditorialesDataSet.EditorialesDataTable.GetTypedTableSchema(xs)
        Assert.Equal(1, xs.Count)
        Assert.True(xs.Contains("http://tempuri.org/EditorialesDataSet.xsd"))
    End Sub

    <Fact>
    Public Sub FormatterRoundTrips()
        ' Both schema modes must round-trip. IncludeSchema sends the schema with the rows, while
        ' ExcludeSchema sends only the data for the typed class to read back.
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds = Filled()
            ds.SchemaSerializationMode = mode
            Assert.Equal("Ana", FormatterCopy(ds).Editoriales.FindById(1).Contacto)
        Next
        ' The table with no dataset goes through the formatter too, checking its date column.
        Assert.Equal(#2026-03-04#, FormatterCopy(Alone()).FindById(5).FechaAlta)
    End Sub

    ''' <summary>
    ''' Copies a value by binary serialization through a memory stream.
    ''' </summary>
    Private Shared Function FormatterCopy(Of T)(value As T) As T
#Disable Warning SYSLIB0011
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, value)
        ' Serialize leaves the stream at its end, so it must be rewound before Deserialize can
        ' read from the start.
        stream.Position = 0
        Return DirectCast(formatter.Deserialize(stream), T)
#Enable Warning SYSLIB0011
    End Function
End Class
