''' <summary>
''' Tests the typed table from outside through each path this file drives: adding rows, looking them
''' up by Id, typed nulls on the seven optional columns, constraint failures, removal and row
''' events. It also covers round trips through WriteXml/ReadXml, XmlSerializer, BinaryFormatter,
''' Clone and Copy. AgregarFila builds a fully filled row, and AgregarFilaMinima builds one with
''' only Id, OperadorId and FuncionId set. Each round trip that carries rows is judged by
''' AssertMismosValores comparing whole ItemArrays. Every test makes its own dataset, so only the
''' two fixed timestamps are shared.
''' </summary>
Public Class OperadoresFuncionesDataSetTests

    ''' <summary>
    ''' These are fixed values rather than Date.Now, so a date written and read back can be compared
    ''' exactly.
    ''' </summary>
    Private Shared ReadOnly Alta As New Date(2026, 3, 1, 9, 30, 0)
    Private Shared ReadOnly Modificacion As New Date(2026, 4, 2, 18, 5, 0)

    ' A row with all ten values, added the way a caller adds it.
    Private Shared Function AgregarFila(ds As OperadoresFuncionesDataSet, funcionId As Integer) As OperadoresFuncionesDataSet.OperadoresFuncionesRow
        ' The seventh value, 3, is what the tests later read back as SucursalAltaId, and True is
        ' read as Permitido.
        Return ds.OperadoresFunciones.AddOperadoresFuncionesRow(Guid.NewGuid(), Guid.NewGuid(), funcionId, True, Alta, Guid.NewGuid(), 3, Modificacion, Guid.NewGuid(), 4)
    End Function

    ' A row with only the values the table requires, made with NewOperadoresFuncionesRow and then added.
    Private Shared Function AgregarFilaMinima(ds As OperadoresFuncionesDataSet, funcionId As Integer) As OperadoresFuncionesDataSet.OperadoresFuncionesRow
        ' Only the three columns the table refuses to leave null are set, so the seven optional
        ' columns stay DBNull, which the null tests rely on.
        Dim fila = ds.OperadoresFunciones.NewOperadoresFuncionesRow()
        fila.Id = Guid.NewGuid()
        fila.OperadorId = Guid.NewGuid()
        fila.FuncionId = funcionId
        ' Adding the prepared row is where the not-null and unique checks run, as the constraint
        ' test shows by passing incomplete rows to this overload.
        ds.OperadoresFunciones.AddOperadoresFuncionesRow(fila)
        Return fila
    End Function

    Private Shared Sub AssertMismosValores(esperada As OperadoresFuncionesDataSet.OperadoresFuncionesRow, leida As OperadoresFuncionesDataSet.OperadoresFuncionesRow)
        Assert.NotNull(leida)
        ' ItemArray holds every column value in column order, so one equality covers all ten
        ' columns, and a DBNull must come back as DBNull rather than as a default.
        Assert.Equal(esperada.ItemArray, leida.ItemArray)
    End Sub

    ''' <summary>
    ''' The flags follow the order of the seven optional columns. Callers check them with
    ''' DoesNotContain(False) for "all null" and with DoesNotContain(True) for "none null".
    ''' </summary>
    Private Shared Function OpcionalesNulos(fila As OperadoresFuncionesDataSet.OperadoresFuncionesRow) As Boolean()
        Return {fila.IsPermitidoNull(), fila.IsFechaAltaNull(), fila.IsOperadorAltaIdNull(), fila.IsSucursalAltaIdNull(),
                fila.IsFechaModificacionNull(), fila.IsOperadorModificacionIdNull(), fila.IsSucursalModificacionIdNull()}
    End Function

    <Fact>
    Public Sub AddsRowsBothWaysAndSeesThemByCountIndexAndForEach()
        Dim ds As New OperadoresFuncionesDataSet()
        Dim t = ds.OperadoresFunciones
        Dim primera = AgregarFila(ds, 10)
        Dim segunda = AgregarFilaMinima(ds, 20)

        ' Both overloads append in call order and return the stored row object itself, so index 0
        ' is the ten-value row and index 1 is the minimal one.
        Assert.Equal(2, t.Count)
        Assert.Same(primera, t(0))
        Assert.Same(segunda, t(1))
        Assert.Equal(10, t(0).FuncionId)
        Assert.True(t(0).Permitido)
        Assert.Equal(3, t(0).SucursalAltaId)
        Dim vistas As New List(Of Integer)
        ' Enumerating the table yields the rows in that same order, 10 then 20.
        For Each fila As OperadoresFuncionesDataSet.OperadoresFuncionesRow In t
            vistas.Add(fila.FuncionId)
        Next
        Assert.Equal({10, 20}, vistas)
    End Sub

    <Fact>
    Public Sub FindByIdFindsTheRowOrNothing()
        Dim ds As New OperadoresFuncionesDataSet()
        AgregarFila(ds, 1)
        Dim buscada = AgregarFila(ds, 2)

        Assert.Same(buscada, ds.OperadoresFunciones.FindById(buscada.Id))
        ' An unknown Id gives Nothing instead of throwing.
        Assert.Null(ds.OperadoresFunciones.FindById(Guid.NewGuid()))
    End Sub

    <Fact>
    Public Sub OptionalColumnsReadBackAndNullsAreTyped()
        Dim ds As New OperadoresFuncionesDataSet()
        Dim fila = AgregarFilaMinima(ds, 7)

        Assert.DoesNotContain(False, OpcionalesNulos(fila))
        ' The typed getters throw StrongTypingException on a null column instead of returning a
        ' default, so the Is...Null check has to come first.
        Assert.Throws(Of StrongTypingException)(Function() fila.Permitido)
        Assert.Throws(Of StrongTypingException)(Function() fila.FechaAlta)
        Assert.Throws(Of StrongTypingException)(Function() fila.OperadorAltaId)
        Assert.Throws(Of StrongTypingException)(Function() fila.SucursalAltaId)
        Assert.Throws(Of StrongTypingException)(Function() fila.FechaModificacion)
        Assert.Throws(Of StrongTypingException)(Function() fila.OperadorModificacionId)
        Assert.Throws(Of StrongTypingException)(Function() fila.SucursalModificacionId)

        Dim operadorAlta = Guid.NewGuid()
        Dim operadorModificacion = Guid.NewGuid()
        fila.Permitido = False
        fila.FechaAlta = Alta
        fila.OperadorAltaId = operadorAlta
        fila.SucursalAltaId = 5
        fila.FechaModificacion = Modificacion
        fila.OperadorModificacionId = operadorModificacion
        fila.SucursalModificacionId = 6
        Assert.False(fila.Permitido)
        Assert.Equal(Alta, fila.FechaAlta)
        Assert.Equal(operadorAlta, fila.OperadorAltaId)
        Assert.Equal(5, fila.SucursalAltaId)
        Assert.Equal(Modificacion, fila.FechaModificacion)
        Assert.Equal(operadorModificacion, fila.OperadorModificacionId)
        Assert.Equal(6, fila.SucursalModificacionId)
        ' Once each setter has run, no optional column is null.
        Assert.DoesNotContain(True, OpcionalesNulos(fila))

        ' The Set...Null methods turn each column back to null, which returns the row to its
        ' starting state.
        fila.SetPermitidoNull()
        fila.SetFechaAltaNull()
        fila.SetOperadorAltaIdNull()
        fila.SetSucursalAltaIdNull()
        fila.SetFechaModificacionNull()
        fila.SetOperadorModificacionIdNull()
        fila.SetSucursalModificacionIdNull()
        Assert.DoesNotContain(False, OpcionalesNulos(fila))
    End Sub

    <Fact>
    Public Sub TableRefusesDuplicateIdAndMissingOperadorOrFuncion()
        Dim ds As New OperadoresFuncionesDataSet()
        Dim t = ds.OperadoresFunciones
        Dim existente = AgregarFila(ds, 1)
        ' Id acts as a unique key: reusing an existing Id throws ConstraintException even though
        ' every other value differs.
        Assert.Throws(Of ConstraintException)(Sub() t.AddOperadoresFuncionesRow(existente.Id, Guid.NewGuid(), 2, True, Alta, Guid.NewGuid(), 1, Modificacion, Guid.NewGuid(), 1))

        Dim sinOperador = t.NewOperadoresFuncionesRow()
        sinOperador.Id = Guid.NewGuid()
        sinOperador.FuncionId = 3
        ' OperadorId and FuncionId are required besides Id, so leaving either unset makes the add
        ' throw.
        Assert.Throws(Of NoNullAllowedException)(Sub() t.AddOperadoresFuncionesRow(sinOperador))

        Dim sinFuncion = t.NewOperadoresFuncionesRow()
        sinFuncion.Id = Guid.NewGuid()
        sinFuncion.OperadorId = Guid.NewGuid()
        Assert.Throws(Of NoNullAllowedException)(Sub() t.AddOperadoresFuncionesRow(sinFuncion))
        ' The failed adds leave the table holding only its one earlier row.
        Assert.Equal(1, t.Count)
    End Sub

    <Fact>
    Public Sub RemovesRowsAndForgetsARemovedTable()
        Dim ds As New OperadoresFuncionesDataSet()
        Dim id = AgregarFila(ds, 1).Id
        ' Removing the row that FindById returned also drops it from the key lookup.
        ds.OperadoresFunciones.RemoveOperadoresFuncionesRow(ds.OperadoresFunciones.FindById(id))
        Assert.Equal(0, ds.OperadoresFunciones.Count)
        Assert.Null(ds.OperadoresFunciones.FindById(id))

        ' Once the table leaves the collection, the typed property is expected to give Nothing
        ' rather than keep the removed table.
        ds.Tables.Remove(ds.OperadoresFunciones)
        Assert.Null(ds.OperadoresFunciones)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEventsOnAddAndDelete()
        Dim ds As New OperadoresFuncionesDataSet()
        Dim t = ds.OperadoresFunciones
        Dim vistos As New List(Of String)
        Dim filas As New List(Of OperadoresFuncionesDataSet.OperadoresFuncionesRow)
        ' Each handler records its own name with the action, so one list shows the order of all
        ' four events.
        Dim anotar = Function(nombre As String) New OperadoresFuncionesDataSet.OperadoresFuncionesRowChangeEventHandler(
            Sub(sender, e)
                vistos.Add(nombre & ":" & e.Action.ToString())
                filas.Add(e.Row)
            End Sub)
        AddHandler t.OperadoresFuncionesRowChanging, anotar("Changing")
        AddHandler t.OperadoresFuncionesRowChanged, anotar("Changed")
        AddHandler t.OperadoresFuncionesRowDeleting, anotar("Deleting")
        AddHandler t.OperadoresFuncionesRowDeleted, anotar("Deleted")

        Dim fila = AgregarFila(ds, 1)
        fila.Delete()

        ' Adding fires Changing then Changed with Add, and Delete fires Deleting then Deleted with
        ' Delete. All four events carry the same typed row.
        Assert.Equal({"Changing:Add", "Changed:Add", "Deleting:Delete", "Deleted:Delete"}, vistos)
        Assert.All(filas, Sub(r) Assert.Same(fila, r))
    End Sub

    <Fact>
    Public Sub WriteXmlThenReadXmlKeepsRowsValuesAndNulls()
        Dim ds As New OperadoresFuncionesDataSet()
        Dim completa = AgregarFila(ds, 1)
        Dim conNulos = AgregarFilaMinima(ds, 2)

        Dim xml As New StringWriter()
        ' WriteSchema puts the schema in the same text ahead of the rows.
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim leido As New OperadoresFuncionesDataSet()
        leido.ReadXml(New StringReader(xml.ToString()))

        Assert.Equal(2, leido.OperadoresFunciones.Count)
        AssertMismosValores(completa, leido.OperadoresFunciones.FindById(completa.Id))
        Dim leidaConNulos = leido.OperadoresFunciones.FindById(conNulos.Id)
        AssertMismosValores(conNulos, leidaConNulos)
        ' A column left null comes back null, not as an empty or default value.
        Assert.True(leidaConNulos.IsFechaAltaNull())
    End Sub

    ' Carries a one-row dataset in the given schema mode there and back, and checks the typed rows.
    Private Shared Sub AssertIdaYVuelta(modo As SchemaSerializationMode, idaYVuelta As Func(Of OperadoresFuncionesDataSet, Object))
        Dim ds As New OperadoresFuncionesDataSet()
        ' The mode is set before any row exists; it decides whether the serialized form carries
        ' the schema or leaves the typed class to rebuild it.
        ds.SchemaSerializationMode = modo
        Dim fila = AgregarFila(ds, 1)

        ' This cast fails unless the round trip returns an OperadoresFuncionesDataSet, so it also
        ' proves the typed class itself comes back.
        Dim leido = CType(idaYVuelta(ds), OperadoresFuncionesDataSet)

        Assert.Equal(1, leido.OperadoresFunciones.Count)
        AssertMismosValores(fila, leido.OperadoresFunciones.FindById(fila.Id))
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTripKeepsTheTypedRows(modo As SchemaSerializationMode)
        Dim serializer As New XmlSerializer(GetType(OperadoresFuncionesDataSet))
        AssertIdaYVuelta(modo, Function(ds)
                                   Dim xml As New StringWriter()
                                   serializer.Serialize(xml, ds)
                                   Return serializer.Deserialize(New StringReader(xml.ToString()))
                               End Function)
    End Sub

    <Fact>
    Public Sub TypedSchemasAreAddedToASchemaSetOnce()
        Dim conjuntoDataSet As New XmlSchemaSet()
        ' Calling twice must not add the schema a second time.
        OperadoresFuncionesDataSet.GetTypedDataSetSchema(conjuntoDataSet)
        OperadoresFuncionesDataSet.GetTypedDataSetSchema(conjuntoDataSet)
        Assert.Equal(1, conjuntoDataSet.Count)

        Dim conjuntoTabla As New XmlSchemaSet()
        OperadoresFuncionesDataSet.OperadoresFuncionesDataTable.GetTypedTableSchema(conjuntoTabla)
        OperadoresFuncionesDataSet.OperadoresFuncionesDataTable.GetTypedTableSchema(conjuntoTabla)
        Assert.Equal(1, conjuntoTabla.Count)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatterRoundTripGivesBackTheTypedDataSet(modo As SchemaSerializationMode)
#Disable Warning SYSLIB0011
        Dim formatter As New BinaryFormatter()
        AssertIdaYVuelta(modo, Function(ds)
                                   Dim flujo As New MemoryStream()
                                   formatter.Serialize(flujo, ds)
                                   ' Rewinding is needed because Deserialize reads from the
                                   ' current position, which is the end after writing.
                                   flujo.Position = 0
                                   Return formatter.Deserialize(flujo)
                               End Function)
#Enable Warning SYSLIB0011
    End Sub

    <Fact>
    Public Sub CloneIsEmptyAndTypedAndCopyKeepsRows()
        Dim ds As New OperadoresFuncionesDataSet()
        Dim fila = AgregarFila(ds, 1)

        ' Clone copies the structure but no rows, and still yields the typed class with its typed
        ' table property set.
        Dim clon = CType(ds.Clone(), OperadoresFuncionesDataSet)
        Assert.NotNull(clon.OperadoresFunciones)
        Assert.Equal(0, clon.OperadoresFunciones.Count)
        ' The typed property and the lookup by name give the same table object.
        Assert.Same(clon.Tables("OperadoresFunciones"), clon.OperadoresFunciones)

        ' Unlike Clone, Copy brings the rows along and returns the typed table class.
        Dim copia = CType(ds.OperadoresFunciones.Copy(), OperadoresFuncionesDataSet.OperadoresFuncionesDataTable)
        Assert.Equal(1, copia.Count)
        AssertMismosValores(fila, copia.FindById(fila.Id))
    End Sub
End Class
