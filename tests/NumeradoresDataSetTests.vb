''' <summary>
''' xUnit tests for the typed NumeradoresDataSet: its schema and key, adding rows, null handling of
''' optional columns, lookup, removal, row events, clone and copy, and XML and binary round trips.
''' Shared helpers always build the same two rows and check their values column by column. The
''' serialization tests therefore only pass a round-trip function to AssertIdaYVuelta. That helper
''' runs the same checks on data sets in both schema modes and on a table standing alone.
''' </summary>
Public Class NumeradoresDataSetTests

    ''' <summary>
    ''' Fixed Guids let values be compared after a round trip, and two different ones catch an
    ''' alta/modificacion swap.
    ''' </summary>
    Private Shared ReadOnly OperadorAlta As New Guid("0f8fad5b-d9cb-469f-a165-70867728950e")
    Private Shared ReadOnly OperadorModificacion As New Guid("7c9e6679-7425-40de-944b-e07fc1f90ae7")

    ''' <summary>
    ''' Values are given in column order without Id, which is generated; each column gets a distinct
    ''' value so a misplaced column fails AssertNumeradores, and row B swaps the operators of row A.
    ''' </summary>
    Private Shared Sub AgregarNumeradores(ByVal tabla As NumeradoresDataSet.NumeradoresDataTable)
        tabla.AddNumeradoresRow(1, 10, "A", 100, 2, "\\srv\fac", "\\srv\fac2", "COM1", "COM2", "PC1", "PC2", "PC3", "PC4", "GR1",
                                New Date(2026, 1, 2), 1, OperadorAlta, New Date(2026, 3, 4), 5, OperadorModificacion)
        tabla.AddNumeradoresRow(2, 20, "B", 7, 1, "\\srv\rem", "\\srv\rem2", "COM3", "COM4", "PC5", "PC6", "PC7", "PC8", "GR2",
                                New Date(2026, 5, 6), 2, OperadorModificacion, New Date(2026, 7, 8), 6, OperadorAlta)
    End Sub

    ''' <summary>
    ''' A new data set per call keeps tests from sharing rows or generated Ids.
    ''' </summary>
    Private Shared Function NuevoDataSet() As NumeradoresDataSet
        Dim ds As New NumeradoresDataSet()
        AgregarNumeradores(ds.Numeradores)
        Return ds
    End Function

    ' Every value that AgregarNumeradores wrote, read back through the typed properties.
    Private Shared Sub AssertNumeradores(ByVal tabla As NumeradoresDataSet.NumeradoresDataTable)
        Assert.Equal(2, tabla.Count)
        Dim a = tabla(0)
        ' Id is not passed but generated: the first row gets -1 and the second -2, so the sequence
        ' counts down from -1.
        Assert.Equal({-1, 1, 10, 100}, {a.Id, a.SucursalId, a.TipoNumeradorId, a.UltimoNumero})
        ' Copias is a Byte column, so the expected value must be a Byte too for Equal to match.
        Assert.Equal(CByte(2), a.Copias)
        Assert.Equal({"A", "\\srv\fac", "\\srv\fac2", "COM1", "COM2", "PC1", "PC2", "PC3", "PC4", "GR1"},
                     {a.LCN, a.ImpresoraPath, a.ImpresoraPath2, a.ImpresoraPuerto, a.ImpresoraPuerto2,
                      a.Lpt1Computadora, a.Lpt2Computadora, a.Lpt3Computadora, a.Lpt4Computadora, a.PcGr})
        Assert.Equal({New Date(2026, 1, 2), New Date(2026, 3, 4)}, {a.FechaAlta, a.FechaModificacion})
        Assert.Equal({1, 5}, {a.SucursalAltaId, a.SucursalModificacionId})
        Assert.Equal({OperadorAlta, OperadorModificacion}, {a.OperadorAltaId, a.OperadorModificacionId})
        Dim b = tabla(1)
        ' The second row is checked on its key fields and LCN, enough to catch rows that come back
        ' in the wrong order.
        Assert.Equal({-2, 2, 20, 7}, {b.Id, b.SucursalId, b.TipoNumeradorId, b.UltimoNumero})
        Assert.Equal("B", b.LCN)
    End Sub

    Private Shared Function IdaYVueltaXml(ByVal valor As Object) As Object
        ' The serializer is built for the runtime type, so the result has that same type and
        ' callers cast it back.
        Dim serializador As New XmlSerializer(valor.GetType())
        Dim texto As New StringWriter()
        serializador.Serialize(texto, valor)
        Return serializador.Deserialize(New StringReader(texto.ToString()))
    End Function

    Private Shared Function IdaYVueltaBinaria(ByVal valor As Object) As Object
        Dim formateador As New BinaryFormatter()
        Dim flujo As New MemoryStream()
        formateador.Serialize(flujo, valor)
        ' The stream must be rewound after writing, or Deserialize would start reading at its end.
        flujo.Position = 0
        Return formateador.Deserialize(flujo)
    End Function

    ' A round trip of the data set with each SchemaSerializationMode, and of a table that stands alone.
    Private Shared Sub AssertIdaYVuelta(ByVal idaYVuelta As Func(Of Object, Object))
        ' ExcludeSchema leaves the schema out of the stream, so that case only passes if the typed
        ' class supplies the schema itself.
        For Each modo In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds = NuevoDataSet()
            ds.SchemaSerializationMode = modo
            Dim vuelto = CType(idaYVuelta(ds), NumeradoresDataSet)
            AssertNumeradores(vuelto.Numeradores)
            ' Checks that the typed property points at the deserialized table, not at a stale or
            ' missing one.
            Assert.Same(vuelto.Tables("Numeradores"), vuelto.Numeradores)
        Next
        ' A table with no data set around it is serialized on its own, a separate path from the
        ' data set.
        Dim sola As New NumeradoresDataSet.NumeradoresDataTable()
        AgregarNumeradores(sola)
        AssertNumeradores(CType(idaYVuelta(sola), NumeradoresDataSet.NumeradoresDataTable))
    End Sub

    <Fact>
    Public Sub CrearDataSet_TieneLaTablaConSusColumnasYClave()
        Dim ds As New NumeradoresDataSet()
        Dim tabla = ds.Numeradores
        Assert.Same(tabla, ds.Tables("Numeradores"))
        ' 21 columns: Id plus the 20 values AddNumeradoresRow takes.
        Assert.Equal(21, tabla.Columns.Count)
        Assert.Equal({GetType(Integer), GetType(String), GetType(Byte), GetType(Date), GetType(Guid)},
                     {tabla.UltimoNumeroColumn.DataType, tabla.LCNColumn.DataType, tabla.CopiasColumn.DataType,
                      tabla.FechaAltaColumn.DataType, tabla.OperadorModificacionIdColumn.DataType})
        ' Id alone is the key, which is what FindById searches by.
        Assert.Equal({tabla.IdColumn}, tabla.PrimaryKey)
        Assert.False(tabla.SucursalIdColumn.AllowDBNull)
        Assert.False(tabla.TipoNumeradorIdColumn.AllowDBNull)
        ' Only the two non-nullable columns are set; the rest stay DBNull and the row is still
        ' accepted.
        Dim primera = tabla.NewNumeradoresRow()
        primera.SucursalId = 1 : primera.TipoNumeradorId = 1
        tabla.AddNumeradoresRow(primera)
        Assert.Equal(-1, primera.Id)
        ' Once generated, Id is read-only and assigning it throws.
        Assert.Throws(Of ReadOnlyException)(Sub() primera.Id = 5)
    End Sub

    <Fact>
    Public Sub AgregarNumeradores_PorValoresYPorFilaNueva_SinSucursalSeRechaza()
        Dim ds = NuevoDataSet()
        AssertNumeradores(ds.Numeradores)
        Dim fila = ds.Numeradores.NewNumeradoresRow()
        fila.SucursalId = 3 : fila.TipoNumeradorId = 30 : fila.LCN = "C" : fila.Copias = 4
        ds.Numeradores.AddNumeradoresRow(fila)
        ' The row added by object becomes the third one, and its Id -3 continues the countdown.
        Assert.Same(fila, ds.Numeradores(2))
        Assert.Equal({-3, 3, 30}, {fila.Id, fila.SucursalId, fila.TipoNumeradorId})
        Assert.Equal("C", fila.LCN)
        Assert.Equal(CByte(4), fila.Copias)

        Dim sinSucursal = ds.Numeradores.NewNumeradoresRow()
        sinSucursal.TipoNumeradorId = 1
        ' The missing SucursalId makes the add fail, and the count stays 3, so no half-added row
        ' is left behind.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Numeradores.AddNumeradoresRow(sinSucursal))
        Assert.Equal(3, ds.Numeradores.Count)
    End Sub

    <Fact>
    Public Sub CamposOpcionales_SetNullIsNullYLecturaDeUnNulo()
        Dim ds = NuevoDataSet()
        Dim fila = ds.Numeradores(0)
        ' Goes over every nullable column by reflection using the Is<column>Null and
        ' Set<column>Null names, so a new nullable column that follows that naming is covered too.
        For Each columna As DataColumn In ds.Numeradores.Columns
            If Not columna.AllowDBNull Then Continue For
            Dim nombre = columna.ColumnName
            Assert.False(CallByName(fila, "Is" & nombre & "Null", CallType.Method), nombre)
            CallByName(fila, "Set" & nombre & "Null", CallType.Method)
            Assert.True(CallByName(fila, "Is" & nombre & "Null", CallType.Method), nombre)
            Assert.Equal(DBNull.Value, fila(columna))
            ' Reading a null through the typed property throws StrongTypingException, whose
            ' message quotes the column name.
            Dim ex = Assert.Throws(Of StrongTypingException)(Function() CallByName(fila, nombre, CallType.Get))
            Assert.Contains("'" & nombre & "'", ex.Message)
        Next
        ' Assigning a value clears the null state again.
        fila.UltimoNumero = 101
        Assert.False(fila.IsUltimoNumeroNull())
        Assert.Equal(101, fila.UltimoNumero)
    End Sub

    <Fact>
    Public Sub BuscarPorId_DevuelveLaFilaONothing()
        Dim ds = NuevoDataSet()
        Assert.Same(ds.Numeradores(1), ds.Numeradores.FindById(-2))
        ' An unknown key gives Nothing, not an exception.
        Assert.Null(ds.Numeradores.FindById(99))
    End Sub

    <Fact>
    Public Sub ListarYQuitar_RecorreLasFilasYQuitaUna()
        Dim ds = NuevoDataSet()
        Dim letras As New List(Of String)
        For Each fila As NumeradoresDataSet.NumeradoresRow In ds.Numeradores
            letras.Add(fila.LCN)
        Next
        Assert.Equal({"A", "B"}, letras)
        Dim primera = ds.Numeradores(0)
        ds.Numeradores.RemoveNumeradoresRow(primera)
        Assert.Equal(1, ds.Numeradores.Count)
        Assert.Equal("B", ds.Numeradores(0).LCN)
        Assert.Null(ds.Numeradores.FindById(-1))
        ' The removed row is detached, so it is gone from Count and FindById at once.
        Assert.Equal(DataRowState.Detached, primera.RowState)
    End Sub

    <Fact>
    Public Sub EventosDeFila_LlevanLaFilaTipadaYSuAccion()
        Dim ds As New NumeradoresDataSet()
        Dim tabla = ds.Numeradores
        Dim vistos As New List(Of String)
        Dim filas As New List(Of NumeradoresDataSet.NumeradoresRow)
        ' Builds a handler that tags each event with its name and records the typed row it
        ' carries.
        Dim anotar = Function(nombre As String) New NumeradoresDataSet.NumeradoresRowChangeEventHandler(
            Sub(s, e)
                vistos.Add(nombre & " " & e.Action.ToString())
                filas.Add(e.Row)
            End Sub)
        AddHandler tabla.NumeradoresRowChanging, anotar("Changing")
        AddHandler tabla.NumeradoresRowChanged, anotar("Changed")
        AddHandler tabla.NumeradoresRowDeleting, anotar("Deleting")
        AddHandler tabla.NumeradoresRowDeleted, anotar("Deleted")
        AgregarNumeradores(tabla)
        ' Each added row raises Changing and then Changed, both with action Add.
        Assert.Equal({"Changing Add", "Changed Add", "Changing Add", "Changed Add"}, vistos)
        Dim fila = tabla(0)
        Assert.Equal({fila, fila, tabla(1), tabla(1)}, filas)
        vistos.Clear() : filas.Clear()
        fila.UltimoNumero += 1
        fila.Delete()
        ' Editing a field raises the Change pair, and Delete raises Deleting and then Deleted, all
        ' on the same row.
        Assert.Equal({"Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, vistos)
        Assert.All(filas, Sub(f) Assert.Same(fila, f))
    End Sub

    <Fact>
    Public Sub ClonarYCopiar_TipadosYSinTablaQuitada()
        Dim ds = NuevoDataSet()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone keeps the schema and SchemaSerializationMode but copies no rows.
        Dim clon = CType(ds.Clone(), NumeradoresDataSet)
        Assert.Equal(0, clon.Numeradores.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clon.SchemaSerializationMode)
        Assert.Same(clon.Tables("Numeradores"), clon.Numeradores)
        ' The typed column properties are bound to the clone's own columns, not to those of the
        ' source.
        Assert.Same(clon.Numeradores.Columns("PcGr"), clon.Numeradores.PcGrColumn)
        Dim fila = clon.Numeradores.NewNumeradoresRow()
        fila.SucursalId = 1 : fila.TipoNumeradorId = 2 : fila.LCN = "X"
        clon.Numeradores.AddNumeradoresRow(fila)
        Assert.Same(fila, clon.Numeradores.FindById(fila.Id))
        Assert.Equal("X", fila.LCN)

        ' Copy of the data set and of the table both keep the typed class and every value.
        AssertNumeradores(CType(ds.Copy(), NumeradoresDataSet).Numeradores)
        AssertNumeradores(CType(ds.Numeradores.Copy(), NumeradoresDataSet.NumeradoresDataTable))

        ' After the table is removed from Tables, the typed property returns Nothing.
        ds.Tables.Remove(ds.Numeradores)
        Assert.Null(ds.Numeradores)
    End Sub

    <Fact>
    Public Sub Xml_WriteXmlReadXmlYXmlSerializer()
        Dim ds = NuevoDataSet()
        Dim texto As New StringWriter()
        ' The schema is written inline, and ReadXml loads the rows into the typed table the new
        ' data set already has.
        ds.WriteXml(texto, XmlWriteMode.WriteSchema)
        Dim leido As New NumeradoresDataSet()
        leido.ReadXml(New StringReader(texto.ToString()))
        AssertNumeradores(leido.Numeradores)
        AssertIdaYVuelta(AddressOf IdaYVueltaXml)
    End Sub

    <Fact>
    Public Sub Formateador_IdaYVueltaConYSinEsquemaYTablaSola()
        ' The binary formatter gets the same checks as XmlSerializer: both schema modes and the
        ' table on its own.
        AssertIdaYVuelta(AddressOf IdaYVueltaBinaria)
    End Sub
End Class
