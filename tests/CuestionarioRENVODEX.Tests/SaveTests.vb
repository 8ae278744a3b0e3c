''' <summary>
''' Writes rows through the generated tClienteTableAdapter and tStrucFactTableAdapter against an
''' empty TestDatabase, then reads them back with Fill. Each Insert and Update goes through
''' CallWithRow, so an Update's Original_ values come from the row's original version and decide
''' whether the stored row is matched.
''' </summary>
Public Class SaveTests

    Private Shared Function ReadClients() As iMoneyDataSet.tClienteDataTable
        Dim table As New iMoneyDataSet.tClienteDataTable()
        ' A fresh table and adapter each time mean every read shows only what is stored; Call is
        ' needed to invoke a method on a New expression.
        Call New tClienteTableAdapter().Fill(table)
        Return table
    End Function

    <Fact>
    Public Sub ClientInsertWritesTheRowAndUpdateChangesItOnlyWhileTheOriginalsMatch()
        Using database As New TestDatabase()
            Dim adapter As New tClienteTableAdapter()
            ' The row's table is thrown away, because CallWithRow only reads the row's values for
            ' the Insert parameters.
            Dim written = NewClient(New iMoneyDataSet.tClienteDataTable(), "C100")
            written.FechaAlta = New Date(2021, 3, 15)
            written("ObjetoSocial") = "Compraventa"
            Assert.Equal(1, CallWithRow(adapter, "Insert", written))

            Dim table = ReadClients()
            Dim row = CType(table.Rows(0), iMoneyDataSet.tClienteRow)
            Assert.Equal("Cliente C100", row.Nombre)
            Assert.Equal(New Date(2021, 3, 15), row.FechaAlta)
            Assert.Equal("Compraventa", row("ObjetoSocial"))
            Assert.True(row.IsNull("ClaveRiesgo"))

            row.Nombre = "Cambiado"
            row.ClaveRiesgo = "A"
            row.PersonaMoral = True
            row.FechaAlta = New Date(2022, 2, 2)
            row("ObjetoSocial") = "0100"
            ' The Original_ values come from the row as ReadClients returned it, so they match the
            ' stored row and one row changes.
            Assert.Equal(1, CallWithRow(adapter, "Update", row))
            Dim changed = CType(ReadClients().Rows(0), iMoneyDataSet.tClienteRow)
            Assert.Equal("Cambiado", changed.Nombre)
            Assert.Equal("A", changed.ClaveRiesgo)
            Assert.True(changed.PersonaMoral)
            Assert.Equal(New Date(2022, 2, 2), changed.FechaAlta)
            Assert.Equal("0100", changed("ObjetoSocial"))

            ' The same originals no longer match the stored row: nothing is written.
            row.Nombre = "Otra vez"
            ' Calling Update with values never accepts the row's changes, so its originals are
            ' still those read before the first update, such as Nombre "Cliente C100".
            Assert.Equal(0, CallWithRow(adapter, "Update", row))
            Assert.Equal("Cambiado", CType(ReadClients().Rows(0), iMoneyDataSet.tClienteRow).Nombre)
        End Using
    End Sub

    <Fact>
    Public Sub ClientInsertWithoutItsKeyThrowsAndWritesNothing()
        Using database As New TestDatabase()
            Dim row = NewClient(New iMoneyDataSet.tClienteDataTable(), "C100")
            ' values(1) is the second Insert parameter, ClaveCliente; because CallWithRow rethrows
            ' the inner exception, the adapter's own ArgumentNullException is what arrives.
            Dim thrown = Assert.Throws(Of ArgumentNullException)(Function() CallWithRow(New tClienteTableAdapter(), "Insert", row, Sub(values) values(1) = Nothing))
            Assert.Equal("ClaveCliente", thrown.ParamName)
            Assert.Equal(0, ReadClients().Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub CompanyInvoicingRowIsInsertedThenUpdated()
        Using database As New TestDatabase()
            Dim adapter As New tStrucFactTableAdapter()
            Dim table As New iMoneyDataSet.tStrucFactDataTable()
            Dim row = table.NewtStrucFactRow()
            For Each column As DataColumn In table.Columns
                ' Every column gets a placeholder by type: "x" for strings, 2021-01-01 for dates,
                ' and otherwise 0 converted to the column type, which gives False for Boolean
                ' columns.
                row(column) = If(column.DataType Is GetType(String), CObj("x"), If(column.DataType Is GetType(Date), CObj(New Date(2021, 1, 1)), Convert.ChangeType(0, column.DataType)))
            Next
            row("NumEmp") = 1
            row.sEmNombre = "Empresa Ejemplo SA"
            row.sEmRFC = "EEJ010101AB1"
            table.Rows.Add(row)
            Assert.Equal(1, CallWithRow(adapter, "Insert", row))

            table = New iMoneyDataSet.tStrucFactDataTable()
            adapter.Fill(table)
            Dim stored = CType(table.Rows(0), iMoneyDataSet.tStrucFactRow)
            Assert.Equal("Empresa Ejemplo SA", stored.sEmNombre)
            stored.sEmNombre = "Empresa Renombrada SA"
            stored.dtFecha = New Date(2021, 7, 1)
            stored.bTimbrar = True
            stored.sCFDI_Msj = "0100"
            ' stored came from Fill, so its originals are the stored values and the Update matches
            ' its one row; sEmRFC is left alone and must survive.
            Assert.Equal(1, CallWithRow(adapter, "Update", stored))

            table = New iMoneyDataSet.tStrucFactDataTable()
            adapter.Fill(table)
            stored = CType(table.Rows(0), iMoneyDataSet.tStrucFactRow)
            Assert.Equal("Empresa Renombrada SA", stored.sEmNombre)
            Assert.Equal(New Date(2021, 7, 1), stored.dtFecha)
            Assert.True(stored.bTimbrar)
            Assert.Equal("0100", stored.sCFDI_Msj)
            Assert.Equal("EEJ010101AB1", stored.sEmRFC)
        End Using
    End Sub

End Class
