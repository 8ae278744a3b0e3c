Option Strict Off
Option Explicit On

Partial Public Class iMoneyDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class p39DataTable
        Inherits Global.System.Data.TypedTableBase(Of p39Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "p39"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New p39Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(p39Row)
        End Function
    End Class

    Partial Public Class p39Row
        Inherits Global.System.Data.DataRow

        Private tablep39 As p39DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablep39 = CType(Me.Table,p39DataTable)
        End Sub
    End Class

    Partial Public Class P42DataTable
        Inherits Global.System.Data.TypedTableBase(Of P42Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "P42"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New P42Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(P42Row)
        End Function
    End Class

    Partial Public Class P42Row
        Inherits Global.System.Data.DataRow

        Private tableP42 As P42DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableP42 = CType(Me.Table,P42DataTable)
        End Sub
    End Class

    Partial Public Class P42_1DataTable
        Inherits Global.System.Data.TypedTableBase(Of P42_1Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "P42_1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New P42_1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(P42_1Row)
        End Function
    End Class

    Partial Public Class P42_1Row
        Inherits Global.System.Data.DataRow

        Private tableP42_1 As P42_1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableP42_1 = CType(Me.Table,P42_1DataTable)
        End Sub
    End Class

    Partial Public Class P42_2DataTable
        Inherits Global.System.Data.TypedTableBase(Of P42_2Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "P42_2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New P42_2Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(P42_2Row)
        End Function
    End Class

    Partial Public Class P42_2Row
        Inherits Global.System.Data.DataRow

        Private tableP42_2 As P42_2DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableP42_2 = CType(Me.Table,P42_2DataTable)
        End Sub
    End Class

    Partial Public Class P43DataTable
        Inherits Global.System.Data.TypedTableBase(Of P43Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "P43"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New P43Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(P43Row)
        End Function
    End Class

    Partial Public Class P43Row
        Inherits Global.System.Data.DataRow

        Private tableP43 As P43DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableP43 = CType(Me.Table,P43DataTable)
        End Sub
    End Class

    Partial Public Class P43_1DataTable
        Inherits Global.System.Data.TypedTableBase(Of P43_1Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "P43_1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New P43_1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(P43_1Row)
        End Function
    End Class

    Partial Public Class P43_1Row
        Inherits Global.System.Data.DataRow

        Private tableP43_1 As P43_1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableP43_1 = CType(Me.Table,P43_1DataTable)
        End Sub
    End Class

    Partial Public Class P43_2DataTable
        Inherits Global.System.Data.TypedTableBase(Of P43_2Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "P43_2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New P43_2Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(P43_2Row)
        End Function
    End Class

    Partial Public Class P43_2Row
        Inherits Global.System.Data.DataRow

        Private tableP43_2 As P43_2DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableP43_2 = CType(Me.Table,P43_2DataTable)
        End Sub
    End Class

    Partial Public Class P46DataTable
        Inherits Global.System.Data.TypedTableBase(Of P46Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "P46"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New P46Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(P46Row)
        End Function
    End Class

    Partial Public Class P46Row
        Inherits Global.System.Data.DataRow

        Private tableP46 As P46DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableP46 = CType(Me.Table,P46DataTable)
        End Sub
    End Class

    Partial Public Class p44DataTable
        Inherits Global.System.Data.TypedTableBase(Of p44Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "p44"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New p44Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(p44Row)
        End Function
    End Class

    Partial Public Class p44Row
        Inherits Global.System.Data.DataRow

        Private tablep44 As p44DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablep44 = CType(Me.Table,p44DataTable)
        End Sub
    End Class

    Partial Public Class p45DataTable
        Inherits Global.System.Data.TypedTableBase(Of p45Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "p45"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New p45Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(p45Row)
        End Function
    End Class

    Partial Public Class p45Row
        Inherits Global.System.Data.DataRow

        Private tablep45 As p45DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablep45 = CType(Me.Table,p45DataTable)
        End Sub
    End Class

    Partial Public Class RazonSDataTable
        Inherits Global.System.Data.TypedTableBase(Of RazonSRow)

        Private columnsEmNombre As Global.System.Data.DataColumn

        Private columnsEmRFC As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "RazonS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnsEmNombre = MyBase.Columns("sEmNombre")
            Me.columnsEmRFC = MyBase.Columns("sEmRFC")
        End Sub

        Private Sub InitClass()
            Me.columnsEmNombre = New Global.System.Data.DataColumn("sEmNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsEmNombre)
            Me.columnsEmRFC = New Global.System.Data.DataColumn("sEmRFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsEmRFC)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RazonSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RazonSRow)
        End Function
    End Class

    Partial Public Class RazonSRow
        Inherits Global.System.Data.DataRow

        Private tableRazonS As RazonSDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRazonS = CType(Me.Table,RazonSDataTable)
        End Sub
    End Class

    Partial Public Class p32DataTable
        Inherits Global.System.Data.TypedTableBase(Of p32Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "p32"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New p32Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(p32Row)
        End Function
    End Class

    Partial Public Class p32Row
        Inherits Global.System.Data.DataRow

        Private tablep32 As p32DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablep32 = CType(Me.Table,p32DataTable)
        End Sub
    End Class

    Partial Public Class p33DataTable
        Inherits Global.System.Data.TypedTableBase(Of p33Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "p33"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New p33Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(p33Row)
        End Function
    End Class

    Partial Public Class p33Row
        Inherits Global.System.Data.DataRow

        Private tablep33 As p33DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablep33 = CType(Me.Table,p33DataTable)
        End Sub
    End Class

    Partial Public Class p34DataTable
        Inherits Global.System.Data.TypedTableBase(Of p34Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "p34"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New p34Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(p34Row)
        End Function
    End Class

    Partial Public Class p34Row
        Inherits Global.System.Data.DataRow

        Private tablep34 As p34DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablep34 = CType(Me.Table,p34DataTable)
        End Sub
    End Class

    Partial Public Class p35DataTable
        Inherits Global.System.Data.TypedTableBase(Of p35Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "p35"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New p35Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(p35Row)
        End Function
    End Class

    Partial Public Class p35Row
        Inherits Global.System.Data.DataRow

        Private tablep35 As p35DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablep35 = CType(Me.Table,p35DataTable)
        End Sub
    End Class

    Partial Public Class p36DataTable
        Inherits Global.System.Data.TypedTableBase(Of p36Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "p36"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New p36Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(p36Row)
        End Function
    End Class

    Partial Public Class p36Row
        Inherits Global.System.Data.DataRow

        Private tablep36 As p36DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablep36 = CType(Me.Table,p36DataTable)
        End Sub
    End Class

    Partial Public Class p38DataTable
        Inherits Global.System.Data.TypedTableBase(Of p38Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "p38"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New p38Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(p38Row)
        End Function
    End Class

    Partial Public Class p38Row
        Inherits Global.System.Data.DataRow

        Private tablep38 As p38DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablep38 = CType(Me.Table,p38DataTable)
        End Sub
    End Class

    Partial Public Class p39_1DataTable
        Inherits Global.System.Data.TypedTableBase(Of p39_1Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "p39_1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New p39_1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(p39_1Row)
        End Function
    End Class

    Partial Public Class p39_1Row
        Inherits Global.System.Data.DataRow

        Private tablep39_1 As p39_1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablep39_1 = CType(Me.Table,p39_1DataTable)
        End Sub
    End Class

    Partial Public Class P46_1DataTable
        Inherits Global.System.Data.TypedTableBase(Of P46_1Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "P46_1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New P46_1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(P46_1Row)
        End Function
    End Class

    Partial Public Class P46_1Row
        Inherits Global.System.Data.DataRow

        Private tableP46_1 As P46_1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableP46_1 = CType(Me.Table,P46_1DataTable)
        End Sub
    End Class

    Partial Public Class p37DataTable
        Inherits Global.System.Data.TypedTableBase(Of p37Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "p37"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New p37Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(p37Row)
        End Function
    End Class

    Partial Public Class p37Row
        Inherits Global.System.Data.DataRow

        Private tablep37 As p37DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablep37 = CType(Me.Table,p37DataTable)
        End Sub
    End Class

    Partial Public Class p22DataTable
        Inherits Global.System.Data.TypedTableBase(Of p22Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "p22"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New p22Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(p22Row)
        End Function
    End Class

    Partial Public Class p22Row
        Inherits Global.System.Data.DataRow

        Private tablep22 As p22DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablep22 = CType(Me.Table,p22DataTable)
        End Sub
    End Class

    Partial Public Class p22_1DataTable
        Inherits Global.System.Data.TypedTableBase(Of p22_1Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "p22_1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New p22_1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(p22_1Row)
        End Function
    End Class

    Partial Public Class p22_1Row
        Inherits Global.System.Data.DataRow

        Private tablep22_1 As p22_1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablep22_1 = CType(Me.Table,p22_1DataTable)
        End Sub
    End Class

    Partial Public Class p8DataTable
        Inherits Global.System.Data.TypedTableBase(Of p8Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "p8"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New p8Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(p8Row)
        End Function
    End Class

    Partial Public Class p8Row
        Inherits Global.System.Data.DataRow

        Private tablep8 As p8DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablep8 = CType(Me.Table,p8DataTable)
        End Sub
    End Class

    Partial Public Class p9DataTable
        Inherits Global.System.Data.TypedTableBase(Of p9Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "p9"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New p9Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(p9Row)
        End Function
    End Class

    Partial Public Class p9Row
        Inherits Global.System.Data.DataRow

        Private tablep9 As p9DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablep9 = CType(Me.Table,p9DataTable)
        End Sub
    End Class

    Partial Public Class p10DataTable
        Inherits Global.System.Data.TypedTableBase(Of p10Row)

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "p10"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New p10Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(p10Row)
        End Function
    End Class

    Partial Public Class p10Row
        Inherits Global.System.Data.DataRow

        Private tablep10 As p10DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablep10 = CType(Me.Table,p10DataTable)
        End Sub
    End Class
End Class
