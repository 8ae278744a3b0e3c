''' <summary>
''' Tests TableAdapterManager.UpdateAll on a database seeded with clients C1 and C2. Loaded fills
''' the tCliente table and gives back a manager holding just that adapter, the test edits the rows,
''' and Stored reads the database back as one string. The cases cover the count returned, the
''' rollback on a failing row with and without a DataSet backup, the update order, argument checks,
''' and how Connection and TableAdapterInstanceCount are worked out.
''' </summary>
Public Class TableAdapterManagerTests

    Private Const TwoClients As String = "
INSERT INTO tCliente (NumEmp, ClaveCliente, Nombre, ClaveSector, IncEnEdoCta, Extranjero, PersonaMoral, Fideicomiso, Eliminado) VALUES
(1, 'C1', 'Uno', 'S', 0, 0, 0, 0, 0), (1, 'C2', 'Dos', 'S', 0, 0, 0, 0, 0);"

    Private Shared Function Loaded(ByRef manager As TableAdapterManager) As iMoneyDataSet
        Dim data As New iMoneyDataSet()
        Dim adapter As New tClienteTableAdapter()
        adapter.Fill(data.tCliente)
        manager = New TableAdapterManager() With {.tClienteTableAdapter = adapter}
        Return data
    End Function

    ''' <summary>
    ''' This is one string of key and name pairs ordered by key, for example "C1 Uno|C2 Dos" for
    ''' TwoClients alone.
    ''' </summary>
    Private Shared Function Stored(database As TestDatabase) As Object
        Return database.Scalar("SELECT group_concat(ClaveCliente || ' ' || Nombre, '|') FROM (SELECT * FROM tCliente ORDER BY ClaveCliente)")
    End Function

    Private Shared Function Row(data As iMoneyDataSet, clave As String) As iMoneyDataSet.tClienteRow
        ' Deleted rows are skipped, since reading a field of a deleted row throws
        ' DeletedRowInaccessibleException.
        Return data.tCliente.Cast(Of iMoneyDataSet.tClienteRow)().First(Function(r) r.RowState <> DataRowState.Deleted AndAlso r.ClaveCliente = clave)
    End Function

    <Fact>
    Public Sub UpdateAllSavesAddedModifiedAndDeletedRowsInOneTransaction()
        Using database As New TestDatabase(TwoClients)
            Dim manager As TableAdapterManager = Nothing
            Dim data = Loaded(manager)
            NewClient(data.tCliente, "C3")
            Row(data, "C1").Nombre = "Uno cambiado"
            Row(data, "C2").Delete()

            ' The three rows are C3 inserted, C1 updated and C2 deleted.
            Assert.Equal(3, manager.UpdateAll(data))
            Assert.False(data.HasChanges())
            Assert.Equal("C1 Uno cambiado|C3 Cliente C3", Stored(database))
        End Using
    End Sub

    <Fact>
    Public Sub AFailingRowRollsEverythingBackAndRestoresTheRowStates()
        Using database As New TestDatabase(TwoClients)
            Dim manager As TableAdapterManager = Nothing
            Dim data = Loaded(manager)
            ' C9 is already stored, so inserting the new C9 fails, and nothing else from that call
            ' may remain in the database.
            database.Execute("INSERT INTO tCliente (NumEmp, ClaveCliente, Nombre, ClaveSector, IncEnEdoCta, Extranjero, PersonaMoral, Fideicomiso, Eliminado) VALUES (1, 'C9', 'Nueve', 'S', 0, 0, 0, 0, 0)")
            NewClient(data.tCliente, "C8")
            NewClient(data.tCliente, "C9")
            Row(data, "C1").Nombre = "Uno cambiado"

            Assert.ThrowsAny(Of Exception)(Sub() manager.UpdateAll(data))
            Assert.Equal("C1 Uno|C2 Dos|C9 Nueve", Stored(database))
            Assert.Equal(DataRowState.Added, Row(data, "C8").RowState)
            Assert.Equal(DataRowState.Added, Row(data, "C9").RowState)
            Assert.Equal(DataRowState.Modified, Row(data, "C1").RowState)

            ' With a backup, the DataSet is put back as it was before the update.
            manager.BackupDataSetBeforeUpdate = True
            Assert.ThrowsAny(Of Exception)(Sub() manager.UpdateAll(data))
            ' The rows stay C1, C2, C8 and C9, while the database still holds its three rows C1,
            ' C2 and C9.
            Assert.Equal(4, data.tCliente.Rows.Count)
            Assert.Equal(DataRowState.Added, Row(data, "C8").RowState)
            Assert.Equal("Uno cambiado", Row(data, "C1").Nombre)
            Assert.Equal(3L, database.Scalar("SELECT COUNT(*) FROM tCliente"))
        End Using
    End Sub

    <Fact>
    Public Sub UpdateInsertDeleteOrderSavesAnUpdateThatFreesAKeyBeforeTheInsertThatReusesIt()
        Using database As New TestDatabase(TwoClients)
            Dim manager As TableAdapterManager = Nothing
            Dim data = Loaded(manager)
            Row(data, "C1").ClaveCliente = "C5"
            NewClient(data.tCliente, "C1")

            ' Under the default order the new C1 is inserted while the stored C1 still has that
            ' key, so the call fails; the row states it restores let the second call retry.
            Assert.ThrowsAny(Of Exception)(Sub() manager.UpdateAll(data))
            manager.UpdateOrder = TableAdapterManager.UpdateOrderOption.UpdateInsertDelete
            ' The two rows are the update to C5, then the insert of C1.
            Assert.Equal(2, manager.UpdateAll(data))
            Assert.Equal("C1 Cliente C1|C2 Dos|C5 Uno", Stored(database))
        End Using
    End Sub

    <Fact>
    Public Sub UpdateAllRefusesNothingMixedConnectionsAndReturnsZeroWithoutChanges()
        Using database As New TestDatabase(TwoClients)
            Dim manager As TableAdapterManager = Nothing
            Dim data = Loaded(manager)
            Assert.Equal(0, manager.UpdateAll(data))
            Assert.Throws(Of ArgumentNullException)(Function() manager.UpdateAll(Nothing))

            NewClient(data.tCliente, "C3")
            Dim other As New tCiudadTableAdapter()
            ' This adapter's connection string differs from the manager's, so UpdateAll throws
            ' ArgumentException before writing C3, and tCliente keeps its two rows.
            other.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\otra.mdb"
            manager.tCiudadTableAdapter = other
            Assert.Throws(Of ArgumentException)(Function() manager.UpdateAll(data))
            Assert.Equal(2L, database.Scalar("SELECT COUNT(*) FROM tCliente"))
        End Using
    End Sub

    <Fact>
    Public Sub ConnectionIsTheAssignedOneElseTheFirstAdapterInFieldOrderAndTheCountIsOfAssignedAdapters()
        Dim manager As New TableAdapterManager()
        Assert.Null(manager.Connection)
        Assert.Equal(0, manager.TableAdapterInstanceCount)

        Dim empenos As New tEmpenosTableAdapter()
        Dim cliente As New tClienteTableAdapter()
        manager.tEmpenosTableAdapter = empenos
        Assert.Same(empenos.Connection, manager.Connection)
        ' Adding the tCliente adapter takes over from tEmpenos, so tClienteTableAdapter comes
        ' first in field order; the count is of assigned adapters, here 2.
        manager.tClienteTableAdapter = cliente
        Assert.Same(cliente.Connection, manager.Connection)
        Assert.Equal(2, manager.TableAdapterInstanceCount)

        Dim assigned = New tCiudadTableAdapter().Connection
        manager.Connection = assigned
        Assert.Same(assigned, manager.Connection)
        ' Assigning Connection does not hand it to the adapters, and setting it back to Nothing
        ' falls back to the first adapter's connection again.
        Assert.NotSame(assigned, cliente.Connection)
        manager.Connection = Nothing
        Assert.Same(cliente.Connection, manager.Connection)
    End Sub

End Class
