' Calls an adapter's Insert or short Update as a caller passes a row: each parameter takes the
' row's column of its name, an Original_ parameter the row's original value, DBNull as Nothing;
' change, if given, then alters the values.
Friend Module AdapterCalls

    Public Function CallWithRow(adapter As Object, method As String, row As System.Data.DataRow, Optional change As Action(Of Object()) = Nothing) As Object
        ' Of the overloads with a parameter per column, the one with the fewest: the short Update.
        Dim target = adapter.GetType().GetMethods().Where(Function(m) m.Name = method AndAlso m.GetParameters().Length > 1).
            OrderBy(Function(m) m.GetParameters().Length).First()
        Dim values = target.GetParameters().Select(Function(p) If(p.Name.StartsWith("Original_"), row(p.Name.Substring(9), System.Data.DataRowVersion.Original), row(p.Name))).
            Select(Function(v) If(IsDBNull(v), Nothing, v)).ToArray()
        If change IsNot Nothing Then change(values)
        Try
            Return target.Invoke(adapter, values)
        Catch e As Reflection.TargetInvocationException
            Throw e.InnerException
        End Try
    End Function

    ' A client row added to the table: key (1, clave), the NOT NULL columns set, the rest NULL.
    Public Function NewClient(table As iMoneyDataSet.tClienteDataTable, clave As String) As iMoneyDataSet.tClienteRow
        Dim row = CType(table.NewRow(), iMoneyDataSet.tClienteRow)
        row.NumEmp = 1
        row.ClaveCliente = clave
        row.Nombre = "Cliente " & clave
        row.ClaveSector = "S"
        For Each column In {"IncEnEdoCta", "Extranjero", "PersonaMoral", "Fideicomiso", "Eliminado"}
            row(column) = False
        Next
        table.Rows.Add(row)
        Return row
    End Function

End Module
