''' <summary>
''' Exercises the typed titles data set: Llenar fills a table with two rows, DataSetLleno wraps that
''' table in a fresh data set, and AssertFilas checks those same rows after a copy or a
''' serialization round trip. The tests cover typed column access and null handling, the key and
''' non-null rules, lookup and removal, typed change events, XML and binary round trips in both
''' schema modes, and copies and clones keeping the typed classes. Each test builds its own data, so
''' no test depends on changes made by another.
''' </summary>
Public Class TitulosPartesDataSetTests

    ''' <summary>
    ''' These are fixed operator ids, so AssertFilas can compare the values read back after
    ''' serialization with the ones that were written.
    ''' </summary>
    Private Shared ReadOnly OperadorAlta As Guid = New Guid("11111111-2222-3333-4444-555555555555")
    Private Shared ReadOnly OperadorModificacion As Guid = New Guid("66666666-7777-8888-9999-000000000000")

    ' Two titles: Id 1 with all eleven values, Id 2 with only Id and Nombre.
    Private Shared Sub Llenar(tabla As TitulosPartesDataTable)
        tabla.AddTitulosPartesRow(1, "Actor", "Act.", "Parte actora", 5, New Date(2026, 1, 2), 3, OperadorAlta, New Date(2026, 2, 3), 4, OperadorModificacion)
        ' NewTitulosPartesRow gives a detached row with the table's columns, and it joins the
        ' table only at AddTitulosPartesRow, so every column left unset stays null.
        Dim fila As TitulosPartesRow = tabla.NewTitulosPartesRow()
        fila.Id = 2
        fila.Nombre = "Demandado"
        tabla.AddTitulosPartesRow(fila)
    End Sub

    Private Shared Function DataSetLleno() As TitulosPartesDataSet
        Dim ds As New TitulosPartesDataSet()
        Llenar(ds.TitulosPartes)
        Return ds
    End Function

    ''' <summary>
    ''' This checks a sample rather than every column: the count, most of row 1 and the nulls on row
    ''' 2. Looking rows up by Id, not by position, keeps it independent of row order after a copy or
    ''' round trip.
    ''' </summary>
    Private Shared Sub AssertFilas(tabla As TitulosPartesDataTable)
        Assert.Equal(2, tabla.Count)
        Dim completa As TitulosPartesRow = tabla.FindById(1)
        Assert.Equal("Actor", completa.Nombre)
        Assert.Equal("Act.", completa.Abreviatura)
        Assert.Equal("Parte actora", completa.Descripcion)
        Assert.Equal(5, completa.Prioridad)
        Assert.Equal(New Date(2026, 1, 2), completa.FechaAlta)
        Assert.Equal(OperadorModificacion, completa.OperadorModificacionId)
        Dim minima As TitulosPartesRow = tabla.FindById(2)
        Assert.Equal("Demandado", minima.Nombre)
        Assert.True(minima.IsAbreviaturaNull())
        Assert.True(minima.IsOperadorAltaIdNull())
    End Sub

    <Fact>
    Public Sub KeepsTitlesInTypedTable()
        Dim tabla As TitulosPartesDataTable = DataSetLleno().TitulosPartes

        ' Rows are indexed in the order they were added, so index 0 is the row with Id 1.
        Dim completa As TitulosPartesRow = tabla(0)
        Assert.Equal(1, completa.Id)
        Assert.Equal("Actor", completa.Nombre)
        Assert.Equal("Act.", completa.Abreviatura)
        Assert.Equal("Parte actora", completa.Descripcion)
        Assert.Equal(5, completa.Prioridad)
        Assert.Equal(New Date(2026, 1, 2), completa.FechaAlta)
        Assert.Equal(3, completa.SucursalAltaId)
        Assert.Equal(OperadorAlta, completa.OperadorAltaId)
        Assert.Equal(New Date(2026, 2, 3), completa.FechaModificacion)
        Assert.Equal(4, completa.SucursalModificacionId)
        Assert.Equal(OperadorModificacion, completa.OperadorModificacionId)
        Assert.Equal(2, tabla.Count)
        Assert.Equal("Demandado", tabla(1).Nombre)

        Dim ids As New List(Of Integer)
        ' Enumerating the typed table yields rows in that same insertion order, giving the list
        ' {1, 2}.
        For Each fila As TitulosPartesRow In tabla
            ids.Add(fila.Id)
        Next
        Assert.Equal({1, 2}, ids)
    End Sub

    <Fact>
    Public Sub OptionalFieldsAndTableRules()
        Dim tabla As TitulosPartesDataTable = DataSetLleno().TitulosPartes

        Assert.True(tabla(1).IsDescripcionNull())
        Assert.False(tabla(0).IsAbreviaturaNull())
        ' SetAbreviaturaNull stores a null. After that, the typed getter throws
        ' StrongTypingException, whose message names the column, instead of returning Nothing.
        tabla(0).SetAbreviaturaNull()
        Assert.True(tabla(0).IsAbreviaturaNull())
        Dim vacio = Assert.Throws(Of StrongTypingException)(Function() tabla(0).Abreviatura)
        Assert.Contains("'Abreviatura'", vacio.Message)

        ' Row 3 has an Id but no Nombre, so adding it fails with NoNullAllowedException, which
        ' shows Nombre is a required column.
        Dim sinNombre As TitulosPartesRow = tabla.NewTitulosPartesRow()
        sinNombre.Id = 3
        Assert.Throws(Of NoNullAllowedException)(Sub() tabla.AddTitulosPartesRow(sinNombre))

        ' A second row with Id 1 breaks the key constraint, and the failed add leaves the count at
        ' 2.
        Assert.Throws(Of ConstraintException)(Sub() tabla.AddTitulosPartesRow(1, "Otro", Nothing, Nothing, 0, Date.MinValue, 0, Guid.Empty, Date.MinValue, 0, Guid.Empty))
        Assert.Equal(2, tabla.Count)
    End Sub

    <Fact>
    Public Sub FindsTitleByIdAndRemovesIt()
        Dim tabla As TitulosPartesDataTable = DataSetLleno().TitulosPartes

        Dim fila As TitulosPartesRow = tabla.FindById(2)
        Assert.Same(tabla(1), fila)
        ' An Id with no matching row returns Nothing instead of throwing.
        Assert.Null(tabla.FindById(99))

        ' Removing the row takes it out of the table at once, so both the count and the key lookup
        ' reflect the removal.
        tabla.RemoveTitulosPartesRow(fila)
        Assert.Equal(1, tabla.Count)
        Assert.Null(tabla.FindById(2))
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim tabla As TitulosPartesDataTable = DataSetLleno().TitulosPartes
        Dim vistos As New List(Of String)
        Dim filas As New List(Of TitulosPartesRow)
        ' Builds one handler per event. Each handler records the event name with the action and
        ' the row in shared lists, so the order across all four events can be checked together.
        Dim anotar = Function(nombre As String) _
            New TitulosPartesDataSet.TitulosPartesRowChangeEventHandler(Sub(sender, e)
                                                                            Assert.Same(tabla, sender)
                                                                            vistos.Add($"{nombre} {e.Action}")
                                                                            filas.Add(e.Row)
                                                                        End Sub)
        AddHandler tabla.TitulosPartesRowChanging, anotar("Changing")
        AddHandler tabla.TitulosPartesRowChanged, anotar("Changed")
        AddHandler tabla.TitulosPartesRowDeleting, anotar("Deleting")
        AddHandler tabla.TitulosPartesRowDeleted, anotar("Deleted")

        Dim cambiada As TitulosPartesRow = tabla(0)
        Dim borrada As TitulosPartesRow = tabla(1)
        cambiada.Nombre = "Actora"
        Dim agregada = tabla.AddTitulosPartesRow(7, "Tercero", Nothing, Nothing, 0, Date.MinValue, 0, Guid.Empty, Date.MinValue, 0, Guid.Empty)
        borrada.Delete()

        ' Each operation raises its Changing event before its Changed event, in call order.
        ' Editing Nombre gives Change, the eleven-value add gives Add, and Delete gives Delete.
        Assert.Equal({"Changing Change", "Changed Change", "Changing Add", "Changed Add", "Deleting Delete", "Deleted Delete"}, vistos)
        Assert.Equal({cambiada, cambiada, agregada, agregada, borrada, borrada}, filas)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub ExchangesDataSetAsXml(modo As SchemaSerializationMode)
        Dim ds As TitulosPartesDataSet = DataSetLleno()
        ' The mode decides whether the schema is written along with the data, and both modes must
        ' read back the same rows.
        ds.SchemaSerializationMode = modo
        Dim serializador As New XmlSerializer(GetType(TitulosPartesDataSet))
        Dim texto As New StringWriter()
        serializador.Serialize(texto, ds)

        ' Deserializing with the typed serializer yields a TitulosPartesDataSet, so its
        ' TitulosPartes table can go straight to AssertFilas.
        Dim leido = CType(serializador.Deserialize(New StringReader(texto.ToString())), TitulosPartesDataSet)

        AssertFilas(leido.TitulosPartes)
    End Sub

    <Fact>
    Public Sub ExchangesStandaloneTableAsXmlAndAddsSchemaOnce()
        ' The table is built outside any data set, so this checks that it serializes and reads
        ' back on its own.
        Dim tabla As New TitulosPartesDataTable()
        Llenar(tabla)
        Dim serializador As New XmlSerializer(GetType(TitulosPartesDataTable))
        Dim texto As New StringWriter()
        serializador.Serialize(texto, tabla)

        AssertFilas(CType(serializador.Deserialize(New StringReader(texto.ToString())), TitulosPartesDataTable))

        Dim esquemas As New XmlSchemaSet()
        ' The data set schema is added twice and the table schema once, yet the set ends with one
        ' schema, so a schema that is already present is not added again.
        TitulosPartesDataSet.GetTypedDataSetSchema(esquemas)
        TitulosPartesDataSet.GetTypedDataSetSchema(esquemas)
        TitulosPartesDataTable.GetTypedTableSchema(esquemas)
        Assert.Equal(1, esquemas.Count)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughBinaryFormatter(modo As SchemaSerializationMode)
        Dim ds As TitulosPartesDataSet = DataSetLleno()
        ds.SchemaSerializationMode = modo
        Dim flujo As New MemoryStream()
#Disable Warning SYSLIB0011
        Dim formateador As New BinaryFormatter()
        formateador.Serialize(flujo, ds)
        ' Rewinds the stream so deserialization reads from the start of what was written.
        flujo.Position = 0
        Dim leido = CType(formateador.Deserialize(flujo), TitulosPartesDataSet)
#Enable Warning SYSLIB0011

        AssertFilas(leido.TitulosPartes)
    End Sub

    <Fact>
    Public Sub CopiesAndClonesKeepTheTypedClasses()
        Dim ds As TitulosPartesDataSet = DataSetLleno()
        ' ExcludeSchema is set before cloning so the test can check that Clone carries the mode
        ' over.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema

        ' Copy keeps both the rows and the typed class, for the whole data set and for the table
        ' alone.
        AssertFilas(Assert.IsType(Of TitulosPartesDataSet)(ds.Copy()).TitulosPartes)
        AssertFilas(Assert.IsType(Of TitulosPartesDataTable)(ds.TitulosPartes.Copy()))
        Dim clon = Assert.IsType(Of TitulosPartesDataSet)(ds.Clone())
        ' Clone copies the structure without any rows, so the clone's table is empty.
        Assert.Equal(0, clon.TitulosPartes.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clon.SchemaSerializationMode)

        ' Once the table leaves the Tables collection, the typed TitulosPartes property returns
        ' Nothing instead of the removed table.
        ds.Tables.Remove(ds.TitulosPartes)
        Assert.Null(ds.TitulosPartes)
    End Sub
End Class
