''' <summary>
''' xUnit tests for the typed movements dataset, all built on one fixture: DosMovimientos creates a
''' full row and a minimal row, and AssertDosMovimientos checks that state by Id. They cover the Ids
''' assigned as -1, -2 in add order, rejection of null required columns, null handling of optional
''' columns, and the typed row events. They also check that both rows survive XML, XmlSerializer,
''' runtime serialization, Clone and Copy, with the typed table property still bound to the rebuilt
''' table.
''' </summary>
Public Class CuentasMovimientosDataSetTests

    ''' <summary>
    ''' Includes a time of day, so round trips must keep the full timestamp and not just the date.
    ''' </summary>
    Private Shared ReadOnly Fecha As New Date(2026, 3, 4, 10, 30, 0)
    ''' <summary>
    ''' Fixed so CajaId can be compared after a round trip; the other Guid arguments are random and
    ''' never checked.
    ''' </summary>
    Private Shared ReadOnly Caja As Guid = Guid.NewGuid()

    ' Two movements: -1 with all 24 values, -2 with only the required fields.
    Private Shared Function DosMovimientos() As CuentasMovimientosDataSet
        Dim ds As New CuentasMovimientosDataSet()
        Dim t = ds.CuentasMovimientos
        ' Positional values follow column order: CuentaId is 10, Debito 150.25, Descripcion
        ' "Pago", ResumenConciliacion "R1", and the last value, 7, is SucursalModificacionId.
        t.AddCuentasMovimientosRow(10, 1, Fecha, 2, "ok", 3, Guid.NewGuid(), 1, 4, "A-1", Fecha, "Pago", 150.25D, 0D, "R1", Fecha, 5, Caja, Fecha, Guid.NewGuid(), 6, Fecha, Guid.NewGuid(), 7)
        Dim fila = t.NewCuentasMovimientosRow()
        fila.CuentaId = 20
        fila.TipoMovimientoId = 2
        fila.FechaMovimiento = Fecha
        fila.MonedaId = 1
        t.AddCuentasMovimientosRow(fila)
        Return ds
    End Function

    ''' <summary>
    ''' Finds both rows by Id, so it also proves the negative Ids survived whatever copy or round
    ''' trip produced the table.
    ''' </summary>
    Private Shared Sub AssertDosMovimientos(t As CuentasMovimientosDataSet.CuentasMovimientosDataTable)
        Assert.Equal(2, t.Count)
        Dim primero = t.FindById(-1)
        Assert.Equal(10, primero.CuentaId)
        Assert.Equal(150.25D, primero.Debito)
        Assert.Equal(Caja, primero.CajaId)
        Assert.Equal("Pago", primero.Descripcion)
        Assert.Equal(Fecha, primero.FechaMovimiento)
        Dim segundo = t.FindById(-2)
        Assert.Equal(20, segundo.CuentaId)
        ' The second row's Descripcion was never set, so its null must survive as well.
        Assert.True(segundo.IsDescripcionNull())
    End Sub

    <Fact>
    Public Sub RecordsMovementsWithNegativeIdsAndRefusesMissingRequiredFields()
        Dim ds = DosMovimientos()
        Dim t = ds.CuentasMovimientos
        ' Ids count down from -1 in add order; Id is read-only, so assigning it raises
        ' ReadOnlyException.
        Assert.Equal(-1, t(0).Id)
        Assert.Equal(-2, t(1).Id)
        Assert.Equal("R1", t(0).ResumenConciliacion)
        Assert.Equal(7, t(0).SucursalModificacionId)
        Assert.Throws(Of ReadOnlyException)(Sub() t(0).Id = 5)

        ' Each pass nulls exactly one required column, and adding the row must fail; the count
        ' check after the loop shows no failed row was kept.
        For Each requerido In {"CuentaId", "TipoMovimientoId", "FechaMovimiento", "MonedaId"}
            Dim fila = t.NewCuentasMovimientosRow()
            fila.CuentaId = 1
            fila.TipoMovimientoId = 1
            fila.FechaMovimiento = Fecha
            fila.MonedaId = 1
            ' Goes through the string indexer, because the typed Integer and Date setters cannot
            ' take DBNull.
            fila(requerido) = DBNull.Value
            Assert.Throws(Of NoNullAllowedException)(Sub() t.AddCuentasMovimientosRow(fila))
        Next
        Assert.Equal(2, t.Count)
    End Sub

    <Fact>
    Public Sub LooksMovementsUpByIdIndexAndEnumeration()
        Dim t = DosMovimientos().CuentasMovimientos
        Assert.Equal(20, t.FindById(-2).CuentaId)
        ' An unknown Id returns Nothing instead of throwing.
        Assert.Null(t.FindById(99))
        Assert.Same(t.FindById(-1), t(0))
        Dim cuentas As New List(Of Integer)
        For Each fila As CuentasMovimientosDataSet.CuentasMovimientosRow In t
            cuentas.Add(fila.CuentaId)
        Next
        ' Enumeration yields rows in the order they were added.
        Assert.Equal({10, 20}, cuentas)
    End Sub

    <Fact>
    Public Sub OptionalFieldsCanBeEmptiedAndThrowWhenReadEmpty()
        Dim t = DosMovimientos().CuentasMovimientos
        Dim primero = t.FindById(-1)
        Assert.False(primero.IsCajaIdNull())
        primero.SetCajaIdNull()
        Assert.True(primero.IsCajaIdNull())
        ' Once nulled, the typed getter throws StrongTypingException, and the message names the
        ' column in quotes.
        Dim errorCaja = Assert.Throws(Of StrongTypingException)(Function() primero.CajaId)
        Assert.Contains("'CajaId'", errorCaja.Message)

        Dim segundo = t.FindById(-2)
        ' An optional column that was never set behaves the same as one nulled explicitly.
        Assert.Contains("'Descripcion'", Assert.Throws(Of StrongTypingException)(Function() segundo.Descripcion).Message)
    End Sub

    <Fact>
    Public Sub RemovesMovementRaisingTypedEvents()
        Dim t = DosMovimientos().CuentasMovimientos
        Dim vistos As New List(Of String)
        AddHandler t.CuentasMovimientosRowChanging, Sub(s, e) vistos.Add("Changing " & e.Action.ToString() & " " & e.Row.CuentaId)
        AddHandler t.CuentasMovimientosRowChanged, Sub(s, e) vistos.Add("Changed " & e.Action.ToString() & " " & e.Row.CuentaId)
        AddHandler t.CuentasMovimientosRowDeleting, Sub(s, e) vistos.Add("Deleting " & e.Action.ToString() & " " & e.Row.Id)
        AddHandler t.CuentasMovimientosRowDeleted, Sub(s, e) vistos.Add("Deleted " & e.Action.ToString() & " " & e.Row.RowState.ToString())

        t.FindById(-1).Descripcion = "Cambio"
        t.RemoveCuentasMovimientosRow(t.FindById(-2))

        ' Editing raises Changing then Changed with Action Change. Removing an added row raises
        ' Deleting while its Id is still readable, then Deleted with the row already Detached.
        Assert.Equal({"Changing Change 10", "Changed Change 10", "Deleting Delete -2", "Deleted Delete Detached"}, vistos)
        Assert.Equal(1, t.Count)
        Assert.Null(t.FindById(-2))
    End Sub

    <Fact>
    Public Sub WritesAndReadsXml()
        Dim texto As New IO.StringWriter()
        ' The embedded schema lets a fresh dataset read the rows back with their types.
        DosMovimientos().WriteXml(texto, XmlWriteMode.WriteSchema)
        Dim leido As New CuentasMovimientosDataSet()
        leido.ReadXml(New IO.StringReader(texto.ToString()))
        AssertDosMovimientos(leido.CuentasMovimientos)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughXmlSerializer(modo As SchemaSerializationMode)
        Dim ds = DosMovimientos()
        ds.SchemaSerializationMode = modo
        Dim serializador As New Xml.Serialization.XmlSerializer(GetType(CuentasMovimientosDataSet))
        Dim texto As New IO.StringWriter()
        serializador.Serialize(texto, ds)
        Dim leido = CType(serializador.Deserialize(New IO.StringReader(texto.ToString())), CuentasMovimientosDataSet)
        ' Checks that the typed property was rebound to the deserialized table, not left pointing
        ' at a stale one.
        Assert.Same(leido.Tables("CuentasMovimientos"), leido.CuentasMovimientos)
        AssertDosMovimientos(leido.CuentasMovimientos)
    End Sub

    <Fact>
    Public Sub PublishesSchemaOnce()
        Dim esquemas As New Xml.Schema.XmlSchemaSet()
        ' The dataset schema is added under its tempuri namespace; the repeated calls below must
        ' not add a second entry, so the count stays 1.
        Assert.NotNull(CuentasMovimientosDataSet.GetTypedDataSetSchema(esquemas))
        Assert.Equal(1, esquemas.Count)
        Assert.True(esquemas.Contains("http://tempuri.org/CuentasMovimientosDataSet.xsd"))
        CuentasMovimientosDataSet.GetTypedDataSetSchema(esquemas)
        Dim tipoTabla = CuentasMovimientosDataSet.CuentasMovimientosDataTable.GetTypedTableSchema(esquemas)
        Assert.Equal(1, esquemas.Count)
        ' The table's schema type carries a fixed attribute naming the typed table class.
        Assert.Contains(tipoTabla.Attributes.Cast(Of Xml.Schema.XmlSchemaAttribute)(), Function(a) a.FixedValue = "CuentasMovimientosDataTable")
    End Sub

    <Fact>
    Public Sub ClonesAndCopiesAreTyped()
        Dim ds = DosMovimientos()
        ' Clone copies structure only; ImportRow then keeps Id -2 instead of generating a new one.
        Dim clon = CType(ds.Clone(), CuentasMovimientosDataSet)
        Assert.Equal(0, clon.CuentasMovimientos.Count)
        clon.CuentasMovimientos.ImportRow(ds.CuentasMovimientos(1))
        Assert.Equal(20, clon.CuentasMovimientos.FindById(-2).CuentaId)
        AssertDosMovimientos(CType(ds.Copy(), CuentasMovimientosDataSet).CuentasMovimientos)

        Dim tablaClon = CType(ds.CuentasMovimientos.Clone(), CuentasMovimientosDataSet.CuentasMovimientosDataTable)
        ' The clone's typed column properties point at its own columns.
        Assert.Same(tablaClon.Columns("CuentaId"), tablaClon.CuentaIdColumn)
        AssertDosMovimientos(CType(ds.CuentasMovimientos.Copy(), CuentasMovimientosDataSet.CuentasMovimientosDataTable))
    End Sub

    Private Shared Function Reconstruir(Of T)(origen As Runtime.Serialization.ISerializable) As T
        Dim info As New Runtime.Serialization.SerializationInfo(GetType(T), New Runtime.Serialization.FormatterConverter())
        Dim contexto As New Runtime.Serialization.StreamingContext(Runtime.Serialization.StreamingContextStates.All)
        origen.GetObjectData(info, contexto)
        Return CType(Activator.CreateInstance(GetType(T), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, New Object() {info, contexto}, Nothing), T)
    End Function

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RebuildsDataSetFromRuntimeSerialization(modo As SchemaSerializationMode)
        Dim ds = DosMovimientos()
        ds.SchemaSerializationMode = modo
        ' Both schema modes must rebuild the same two rows through the serialization constructor.
        Dim leido = Reconstruir(Of CuentasMovimientosDataSet)(ds)
        Assert.Same(leido.Tables("CuentasMovimientos"), leido.CuentasMovimientos)
        AssertDosMovimientos(leido.CuentasMovimientos)
    End Sub

    <Fact>
    Public Sub RebuildsTableFromRuntimeSerialization()
        ' The table alone, without its dataset, must also rebuild with both rows.
        Dim tabla = Reconstruir(Of CuentasMovimientosDataSet.CuentasMovimientosDataTable)(DosMovimientos().CuentasMovimientos)
        AssertDosMovimientos(tabla)
    End Sub

End Class
