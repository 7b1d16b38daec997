''' <summary>
''' Exercises the typed dataset's single table through its generated members: adding rows
''' positionally or from a new row, finding by the three-part key, indexing, enumerating, editing
''' and nulling columns, removing rows, typed change events, cloning, copying and several
''' serialization round trips. Each test starts from a fresh dataset built by SetConDosSaldos.
''' TieneLosDosSaldos then verifies the result after a copy or round trip, so the only shared state
''' is the fixed timestamp.
''' </summary>
Public Class s00CajasSaldoDataSetTests

    Private Shared ReadOnly Fecha As New Date(2026, 12, 1)

    ''' <summary>
    ''' Builds the fixture with two rows whose keys differ in every part, the first with non-zero
    ''' cheque and change amounts so later equality and null checks have real values to compare.
    ''' </summary>
    Private Shared Function SetConDosSaldos() As s00CajasSaldoDataSet
        Dim ds As New s00CajasSaldoDataSet()
        ds.s00CajasSaldo.Adds00CajasSaldoRow(1, "ANA", 10, 100.5F, 20.25F, 5, 1.5F, 2, "LUIS", Fecha)
        ds.s00CajasSaldo.Adds00CajasSaldoRow(2, "BEA", 11, 300, 0, 0, 0, 2, "LUIS", Fecha)
        Return ds
    End Function

    ''' <summary>
    ''' Checks only the row count and the first row's amounts and audit fields, which is enough to
    ''' show rows and column values survived a copy, an XML file or a serializer round trip.
    ''' </summary>
    Private Shared Sub TieneLosDosSaldos(ds As s00CajasSaldoDataSet)
        Assert.Equal(2, ds.s00CajasSaldo.Count)
        Dim fila = ds.s00CajasSaldo.FindByCjLugarCjOperCjSuc(1, "ANA", 10)
        Assert.Equal(100.5F, fila.fpEfc)
        Assert.Equal(20.25F, fila.fpChq)
        Assert.Equal("LUIS", fila.OpeGr)
        Assert.Equal(Fecha, fila.FeGr)
    End Sub

    <Fact>
    Public Sub RecordsBalancesAndRefusesDuplicateKeyAndMissingOper()
        Dim ds = SetConDosSaldos()
        Dim tabla = ds.s00CajasSaldo
        ' Columns left unset on a row from News00CajasSaldoRow stay DBNull, which is why fpChq
        ' reads as null after the add.
        Dim nueva = tabla.News00CajasSaldoRow()
        nueva.CjLugar = 3
        nueva.CjOper = "CARL"
        nueva.CjSuc = 12
        nueva.fpEfc = 7
        tabla.Adds00CajasSaldoRow(nueva)
        Assert.Equal(3, tabla.Count)
        Assert.True(nueva.IsfpChqNull())
        ' Reusing the first fixture row's key violates the three-column primary key, so the add
        ' throws and nothing is appended.
        Assert.Throws(Of ConstraintException)(Sub() tabla.Adds00CajasSaldoRow(1, "ANA", 10, 1, 1, 1, 1, 1, "X", Fecha))
        Dim sinOper = tabla.News00CajasSaldoRow()
        sinOper.CjLugar = 4
        sinOper.CjSuc = 13
        ' CjOper is never set on this row, so the non-null rule rejects it; the count check below
        ' confirms the failed add left the table at three rows.
        Assert.Throws(Of NoNullAllowedException)(Sub() tabla.Adds00CajasSaldoRow(sinOper))
        Assert.Equal(3, tabla.Count)
    End Sub

    <Fact>
    Public Sub FindsCountsIndexesAndEnumeratesRows()
        Dim tabla = SetConDosSaldos().s00CajasSaldo
        Assert.Equal(300.0F, tabla.FindByCjLugarCjOperCjSuc(2, "BEA", 11).fpEfc)
        ' A key that differs only in its last part, 10 instead of 11, finds nothing and returns
        ' Nothing rather than throwing.
        Assert.Null(tabla.FindByCjLugarCjOperCjSuc(2, "BEA", 10))
        Assert.Equal("BEA", tabla(1).CjOper)
        Dim operadores As New List(Of String)
        ' Enumeration yields rows in insertion order, matching the indexer above, where position 1
        ' is the second row added.
        For Each fila As s00CajasSaldoDataSet.s00CajasSaldoRow In tabla
            operadores.Add(fila.CjOper)
        Next
        Assert.Equal({"ANA", "BEA"}, operadores)
    End Sub

    <Fact>
    Public Sub EditsAnAmountAndEmptiesAField()
        Dim fila = SetConDosSaldos().s00CajasSaldo(0)
        fila.nCambio = 9.75F
        Assert.Equal(9.75F, fila.nCambio)
        Assert.False(fila.IsfpChqNull())
        fila.SetfpChqNull()
        Assert.True(fila.IsfpChqNull())
        ' Reading a typed property whose column is DBNull throws instead of returning a default,
        ' and the message names the column.
        Dim e = Assert.Throws(Of StrongTypingException)(Function() fila.fpChq)
        Assert.Contains("fpChq", e.Message)
    End Sub

    <Fact>
    Public Sub RemovesABalance()
        Dim tabla = SetConDosSaldos().s00CajasSaldo
        tabla.Removes00CajasSaldoRow(tabla.FindByCjLugarCjOperCjSuc(1, "ANA", 10))
        Assert.Equal(1, tabla.Count)
        Assert.Null(tabla.FindByCjLugarCjOperCjSuc(1, "ANA", 10))
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim tabla = SetConDosSaldos().s00CajasSaldo
        Dim fila = tabla(0)
        Dim vistos As New List(Of String)
        ' Makes one handler per event that checks the event row is the same object as fila and
        ' records the event name with its action, so the list captures the firing order.
        Dim anotar = Function(nombre As String) New s00CajasSaldoDataSet.s00CajasSaldoRowChangeEventHandler(
            Sub(sender, e)
                Assert.Same(fila, e.Row)
                vistos.Add(nombre & ":" & e.Action.ToString())
            End Sub)
        AddHandler tabla.s00CajasSaldoRowChanging, anotar("Changing")
        AddHandler tabla.s00CajasSaldoRowChanged, anotar("Changed")
        AddHandler tabla.s00CajasSaldoRowDeleting, anotar("Deleting")
        AddHandler tabla.s00CajasSaldoRowDeleted, anotar("Deleted")
        fila.fpEfc = 1
        fila.Delete()
        ' The assignment raises Changing then Changed with action Change, and Delete raises
        ' Deleting then Deleted with action Delete.
        Assert.Equal({"Changing:Change", "Changed:Change", "Deleting:Delete", "Deleted:Delete"}, vistos)
    End Sub

    <Fact>
    Public Sub ClonesAndCopiesAsTypedClasses()
        Dim ds = SetConDosSaldos()
        ' Clone returns the typed dataset with its structure but no rows, and the three-column
        ' primary key carries over.
        Dim clon = Assert.IsType(Of s00CajasSaldoDataSet)(ds.Clone())
        Assert.Equal(0, clon.s00CajasSaldo.Count)
        Assert.Equal(3, clon.s00CajasSaldo.PrimaryKey.Length)
        TieneLosDosSaldos(Assert.IsType(Of s00CajasSaldoDataSet)(ds.Copy()))
        Dim tabla = Assert.IsType(Of s00CajasSaldoDataSet.s00CajasSaldoDataTable)(ds.s00CajasSaldo.Copy())
        Assert.Equal(300.0F, tabla.FindByCjLugarCjOperCjSuc(2, "BEA", 11).fpEfc)
    End Sub

    <Fact>
    Public Sub WritesAndReadsAnXmlFile()
        Dim archivo = Path.GetTempFileName()
        Try
            ' WriteSchema embeds the schema in the file, so ReadXml into a fresh dataset rebuilds
            ' the same rows.
            SetConDosSaldos().WriteXml(archivo, XmlWriteMode.WriteSchema)
            Dim leido As New s00CajasSaldoDataSet()
            leido.ReadXml(archivo)
            TieneLosDosSaldos(leido)
        Finally
            File.Delete(archivo)
        End Try
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughXmlSerializer(modo As SchemaSerializationMode)
        Dim ds = SetConDosSaldos()
        ds.SchemaSerializationMode = modo
        Dim serializador As New XmlSerializer(GetType(s00CajasSaldoDataSet))
        Dim texto As New StringWriter()
        serializador.Serialize(texto, ds)
        TieneLosDosSaldos(CType(serializador.Deserialize(New StringReader(texto.ToString())), s00CajasSaldoDataSet))
    End Sub

    <Fact>
    Public Sub AddsTheSchemaToASchemaSetOnlyOnce()
        Dim esquemas As New XmlSchemaSet()
        ' Repeated dataset and table schema calls on one set must not add the same schema twice;
        ' the assertion expects a single entry.
        s00CajasSaldoDataSet.GetTypedDataSetSchema(esquemas)
        s00CajasSaldoDataSet.GetTypedDataSetSchema(esquemas)
        s00CajasSaldoDataSet.s00CajasSaldoDataTable.GetTypedTableSchema(esquemas)
        Assert.Equal(1, esquemas.Schemas("http://tempuri.org/s00CajasSaldoDataSet.xsd").Count)
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Binary, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughBinaryFormatter(formato As SerializationFormat, modo As SchemaSerializationMode)
        Dim ds = SetConDosSaldos()
        ' The cases cover XML and binary remoting formats with the schema included, plus XML
        ' without the schema, each applied to the dataset and to a standalone table copy.
        ds.RemotingFormat = formato
        ds.SchemaSerializationMode = modo
        TieneLosDosSaldos(Assert.IsType(Of s00CajasSaldoDataSet)(PorBinario(ds)))
        Dim tabla = Assert.IsType(Of s00CajasSaldoDataSet.s00CajasSaldoDataTable)(PorBinario(ds.s00CajasSaldo.Copy()))
        Assert.Equal(300.0F, tabla.FindByCjLugarCjOperCjSuc(2, "BEA", 11).fpEfc)
    End Sub

    Private Shared Function PorBinario(grafo As Object) As Object
        Dim formateador As New BinaryFormatter()
        Using flujo As New MemoryStream()
            formateador.Serialize(flujo, grafo)
            ' Serialize leaves the stream at its end and Deserialize reads from the current
            ' position, so the stream must be rewound first.
            flujo.Position = 0
            Return formateador.Deserialize(flujo)
        End Using
    End Function
End Class
