<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource37 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource38 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource39 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource40 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource41 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource42 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource43 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource44 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource45 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource46 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource47 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource48 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource49 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource50 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource51 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource52 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource53 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource54 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource55 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource56 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource57 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource58 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource59 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource60 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource61 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GetIni = New System.Windows.Forms.DateTimePicker()
        Me.GetFin = New System.Windows.Forms.DateTimePicker()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.p39BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.iMoneyDataSet = New CuestionarioRENVODEX.iMoneyDataSet()
        Me.P42BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.P42_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.P42_2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.P43BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.P43_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.P43_2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.P46BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p44BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p45BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RazonSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p32BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p33BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p34BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p35BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p36BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p38BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p39_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.P46_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p37BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p22BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p22_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p8BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p9BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p39TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.p39TableAdapter()
        Me.P42TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.P42TableAdapter()
        Me.P42_1TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.P42_1TableAdapter()
        Me.P42_2TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.P42_2TableAdapter()
        Me.P43TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.P43TableAdapter()
        Me.P43_1TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.P43_1TableAdapter()
        Me.P43_2TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.P43_2TableAdapter()
        Me.P46TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.P46TableAdapter()
        Me.p44TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.p44TableAdapter()
        Me.p45TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.p45TableAdapter()
        Me.RazonSTableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.RazonSTableAdapter()
        Me.p32TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.p32TableAdapter()
        Me.p33TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.p33TableAdapter()
        Me.p34TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.p34TableAdapter()
        Me.p35TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.p35TableAdapter()
        Me.p36TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.p36TableAdapter()
        Me.p38TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.p38TableAdapter()
        Me.P46_1TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.P46_1TableAdapter()
        Me.p39_1TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.p39_1TableAdapter()
        Me.p37TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.p37TableAdapter()
        Me.p22TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.p22TableAdapter()
        Me.p22_1TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.p22_1TableAdapter()
        Me.p8TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.p8TableAdapter()
        Me.p9TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.p9TableAdapter()
        Me.p10BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p10TableAdapter = New CuestionarioRENVODEX.iMoneyDataSetTableAdapters.p10TableAdapter()
        CType(Me.p39BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iMoneyDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P42BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P42_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P42_2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P43BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P43_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P43_2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P46BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p44BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p45BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RazonSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p32BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p33BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p34BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p35BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p36BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p38BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p39_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P46_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p37BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p22BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p22_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p8BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p9BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p10BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource37.Name = "p39"
        ReportDataSource37.Value = Me.p39BindingSource
        ReportDataSource38.Name = "p42"
        ReportDataSource38.Value = Me.P42BindingSource
        ReportDataSource39.Name = "p42_1"
        ReportDataSource39.Value = Me.P42_1BindingSource
        ReportDataSource40.Name = "p42_2"
        ReportDataSource40.Value = Me.P42_2BindingSource
        ReportDataSource41.Name = "p43"
        ReportDataSource41.Value = Me.P43BindingSource
        ReportDataSource42.Name = "p43_1"
        ReportDataSource42.Value = Me.P43_1BindingSource
        ReportDataSource43.Name = "p43_2"
        ReportDataSource43.Value = Me.P43_2BindingSource
        ReportDataSource44.Name = "p46"
        ReportDataSource44.Value = Me.P46BindingSource
        ReportDataSource45.Name = "p44"
        ReportDataSource45.Value = Me.p44BindingSource
        ReportDataSource46.Name = "p45"
        ReportDataSource46.Value = Me.p45BindingSource
        ReportDataSource47.Name = "RazonS"
        ReportDataSource47.Value = Me.RazonSBindingSource
        ReportDataSource48.Name = "p32"
        ReportDataSource48.Value = Me.p32BindingSource
        ReportDataSource49.Name = "p33"
        ReportDataSource49.Value = Me.p33BindingSource
        ReportDataSource50.Name = "p34"
        ReportDataSource50.Value = Me.p34BindingSource
        ReportDataSource51.Name = "p35"
        ReportDataSource51.Value = Me.p35BindingSource
        ReportDataSource52.Name = "p36"
        ReportDataSource52.Value = Me.p36BindingSource
        ReportDataSource53.Name = "p38"
        ReportDataSource53.Value = Me.p38BindingSource
        ReportDataSource54.Name = "p39_1"
        ReportDataSource54.Value = Me.p39_1BindingSource
        ReportDataSource55.Name = "p46_1"
        ReportDataSource55.Value = Me.P46_1BindingSource
        ReportDataSource56.Name = "p37"
        ReportDataSource56.Value = Me.p37BindingSource
        ReportDataSource57.Name = "p22"
        ReportDataSource57.Value = Me.p22BindingSource
        ReportDataSource58.Name = "p22_1"
        ReportDataSource58.Value = Me.p22_1BindingSource
        ReportDataSource59.Name = "p8"
        ReportDataSource59.Value = Me.p8BindingSource
        ReportDataSource60.Name = "p9"
        ReportDataSource60.Value = Me.p9BindingSource
        ReportDataSource61.Name = "p10"
        ReportDataSource61.Value = Me.p10BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource37)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource38)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource39)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource40)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource41)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource42)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource43)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource44)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource45)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource46)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource47)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource48)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource49)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource50)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource51)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource52)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource53)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource54)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource55)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource56)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource57)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource58)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource59)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource60)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource61)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "CuestionarioRENVODEX.Report1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 24)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(824, 737)
        Me.ReportViewer1.TabIndex = 0
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(824, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(607, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Ejecutar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GetIni
        '
        Me.GetIni.Location = New System.Drawing.Point(119, 3)
        Me.GetIni.Name = "GetIni"
        Me.GetIni.Size = New System.Drawing.Size(200, 20)
        Me.GetIni.TabIndex = 3
        Me.GetIni.Value = New Date(2021, 1, 1, 0, 0, 0, 0)
        '
        'GetFin
        '
        Me.GetFin.Location = New System.Drawing.Point(336, 4)
        Me.GetFin.Name = "GetFin"
        Me.GetFin.Size = New System.Drawing.Size(200, 20)
        Me.GetFin.TabIndex = 4
        Me.GetFin.Value = New Date(2021, 12, 31, 0, 0, 0, 0)
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'p39BindingSource
        '
        Me.p39BindingSource.DataMember = "p39"
        Me.p39BindingSource.DataSource = Me.iMoneyDataSet
        '
        'iMoneyDataSet
        '
        Me.iMoneyDataSet.DataSetName = "iMoneyDataSet"
        Me.iMoneyDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'P42BindingSource
        '
        Me.P42BindingSource.DataMember = "P42"
        Me.P42BindingSource.DataSource = Me.iMoneyDataSet
        '
        'P42_1BindingSource
        '
        Me.P42_1BindingSource.DataMember = "P42_1"
        Me.P42_1BindingSource.DataSource = Me.iMoneyDataSet
        '
        'P42_2BindingSource
        '
        Me.P42_2BindingSource.DataMember = "P42_2"
        Me.P42_2BindingSource.DataSource = Me.iMoneyDataSet
        '
        'P43BindingSource
        '
        Me.P43BindingSource.DataMember = "P43"
        Me.P43BindingSource.DataSource = Me.iMoneyDataSet
        '
        'P43_1BindingSource
        '
        Me.P43_1BindingSource.DataMember = "P43_1"
        Me.P43_1BindingSource.DataSource = Me.iMoneyDataSet
        '
        'P43_2BindingSource
        '
        Me.P43_2BindingSource.DataMember = "P43_2"
        Me.P43_2BindingSource.DataSource = Me.iMoneyDataSet
        '
        'P46BindingSource
        '
        Me.P46BindingSource.DataMember = "P46"
        Me.P46BindingSource.DataSource = Me.iMoneyDataSet
        '
        'p44BindingSource
        '
        Me.p44BindingSource.DataMember = "p44"
        Me.p44BindingSource.DataSource = Me.iMoneyDataSet
        '
        'p45BindingSource
        '
        Me.p45BindingSource.DataMember = "p45"
        Me.p45BindingSource.DataSource = Me.iMoneyDataSet
        '
        'RazonSBindingSource
        '
        Me.RazonSBindingSource.DataMember = "RazonS"
        Me.RazonSBindingSource.DataSource = Me.iMoneyDataSet
        '
        'p32BindingSource
        '
        Me.p32BindingSource.DataMember = "p32"
        Me.p32BindingSource.DataSource = Me.iMoneyDataSet
        '
        'p33BindingSource
        '
        Me.p33BindingSource.DataMember = "p33"
        Me.p33BindingSource.DataSource = Me.iMoneyDataSet
        '
        'p34BindingSource
        '
        Me.p34BindingSource.DataMember = "p34"
        Me.p34BindingSource.DataSource = Me.iMoneyDataSet
        '
        'p35BindingSource
        '
        Me.p35BindingSource.DataMember = "p35"
        Me.p35BindingSource.DataSource = Me.iMoneyDataSet
        '
        'p36BindingSource
        '
        Me.p36BindingSource.DataMember = "p36"
        Me.p36BindingSource.DataSource = Me.iMoneyDataSet
        '
        'p38BindingSource
        '
        Me.p38BindingSource.DataMember = "p38"
        Me.p38BindingSource.DataSource = Me.iMoneyDataSet
        '
        'p39_1BindingSource
        '
        Me.p39_1BindingSource.DataMember = "p39_1"
        Me.p39_1BindingSource.DataSource = Me.iMoneyDataSet
        '
        'P46_1BindingSource
        '
        Me.P46_1BindingSource.DataMember = "P46_1"
        Me.P46_1BindingSource.DataSource = Me.iMoneyDataSet
        '
        'p37BindingSource
        '
        Me.p37BindingSource.DataMember = "p37"
        Me.p37BindingSource.DataSource = Me.iMoneyDataSet
        '
        'p22BindingSource
        '
        Me.p22BindingSource.DataMember = "p22"
        Me.p22BindingSource.DataSource = Me.iMoneyDataSet
        '
        'p22_1BindingSource
        '
        Me.p22_1BindingSource.DataMember = "p22_1"
        Me.p22_1BindingSource.DataSource = Me.iMoneyDataSet
        '
        'p8BindingSource
        '
        Me.p8BindingSource.DataMember = "p8"
        Me.p8BindingSource.DataSource = Me.iMoneyDataSet
        '
        'p9BindingSource
        '
        Me.p9BindingSource.DataMember = "p9"
        Me.p9BindingSource.DataSource = Me.iMoneyDataSet
        '
        'p39TableAdapter
        '
        Me.p39TableAdapter.ClearBeforeFill = True
        '
        'P42TableAdapter
        '
        Me.P42TableAdapter.ClearBeforeFill = True
        '
        'P42_1TableAdapter
        '
        Me.P42_1TableAdapter.ClearBeforeFill = True
        '
        'P42_2TableAdapter
        '
        Me.P42_2TableAdapter.ClearBeforeFill = True
        '
        'P43TableAdapter
        '
        Me.P43TableAdapter.ClearBeforeFill = True
        '
        'P43_1TableAdapter
        '
        Me.P43_1TableAdapter.ClearBeforeFill = True
        '
        'P43_2TableAdapter
        '
        Me.P43_2TableAdapter.ClearBeforeFill = True
        '
        'P46TableAdapter
        '
        Me.P46TableAdapter.ClearBeforeFill = True
        '
        'p44TableAdapter
        '
        Me.p44TableAdapter.ClearBeforeFill = True
        '
        'p45TableAdapter
        '
        Me.p45TableAdapter.ClearBeforeFill = True
        '
        'RazonSTableAdapter
        '
        Me.RazonSTableAdapter.ClearBeforeFill = True
        '
        'p32TableAdapter
        '
        Me.p32TableAdapter.ClearBeforeFill = True
        '
        'p33TableAdapter
        '
        Me.p33TableAdapter.ClearBeforeFill = True
        '
        'p34TableAdapter
        '
        Me.p34TableAdapter.ClearBeforeFill = True
        '
        'p35TableAdapter
        '
        Me.p35TableAdapter.ClearBeforeFill = True
        '
        'p36TableAdapter
        '
        Me.p36TableAdapter.ClearBeforeFill = True
        '
        'p38TableAdapter
        '
        Me.p38TableAdapter.ClearBeforeFill = True
        '
        'P46_1TableAdapter
        '
        Me.P46_1TableAdapter.ClearBeforeFill = True
        '
        'p39_1TableAdapter
        '
        Me.p39_1TableAdapter.ClearBeforeFill = True
        '
        'p37TableAdapter
        '
        Me.p37TableAdapter.ClearBeforeFill = True
        '
        'p22TableAdapter
        '
        Me.p22TableAdapter.ClearBeforeFill = True
        '
        'p22_1TableAdapter
        '
        Me.p22_1TableAdapter.ClearBeforeFill = True
        '
        'p8TableAdapter
        '
        Me.p8TableAdapter.ClearBeforeFill = True
        '
        'p9TableAdapter
        '
        Me.p9TableAdapter.ClearBeforeFill = True
        '
        'p10BindingSource
        '
        Me.p10BindingSource.DataMember = "p10"
        Me.p10BindingSource.DataSource = Me.iMoneyDataSet
        '
        'p10TableAdapter
        '
        Me.p10TableAdapter.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(824, 761)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.GetFin)
        Me.Controls.Add(Me.GetIni)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "RENLABEX - Cuestionario RENVODEX"
        CType(Me.p39BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iMoneyDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P42BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P42_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P42_2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P43BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P43_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P43_2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P46BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p44BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p45BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RazonSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p32BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p33BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p34BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p35BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p36BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p38BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p39_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P46_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p37BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p22BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p22_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p8BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p9BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p10BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents p39BindingSource As BindingSource
    Friend WithEvents iMoneyDataSet As CuestionarioRENVODEX.iMoneyDataSet
    Friend WithEvents p39TableAdapter As iMoneyDataSetTableAdapters.p39TableAdapter
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents Button1 As Button
    Friend WithEvents GetIni As DateTimePicker
    Friend WithEvents GetFin As DateTimePicker
    Friend WithEvents P42BindingSource As BindingSource
    Friend WithEvents P42TableAdapter As iMoneyDataSetTableAdapters.P42TableAdapter
    Friend WithEvents P42_1BindingSource As BindingSource
    Friend WithEvents P42_1TableAdapter As iMoneyDataSetTableAdapters.P42_1TableAdapter
    Friend WithEvents P42_2BindingSource As BindingSource
    Friend WithEvents P42_2TableAdapter As iMoneyDataSetTableAdapters.P42_2TableAdapter
    Friend WithEvents P43BindingSource As BindingSource
    Friend WithEvents P43_1BindingSource As BindingSource
    Friend WithEvents P43_2BindingSource As BindingSource
    Friend WithEvents P43TableAdapter As iMoneyDataSetTableAdapters.P43TableAdapter
    Friend WithEvents P43_1TableAdapter As iMoneyDataSetTableAdapters.P43_1TableAdapter
    Friend WithEvents P43_2TableAdapter As iMoneyDataSetTableAdapters.P43_2TableAdapter
    Friend WithEvents P46BindingSource As BindingSource
    Friend WithEvents P46TableAdapter As iMoneyDataSetTableAdapters.P46TableAdapter
    Friend WithEvents p44BindingSource As BindingSource
    Friend WithEvents p44TableAdapter As iMoneyDataSetTableAdapters.p44TableAdapter
    Friend WithEvents p45BindingSource As BindingSource
    Friend WithEvents p45TableAdapter As iMoneyDataSetTableAdapters.p45TableAdapter
    Friend WithEvents RazonSBindingSource As BindingSource
    Friend WithEvents RazonSTableAdapter As iMoneyDataSetTableAdapters.RazonSTableAdapter
    Friend WithEvents p32BindingSource As BindingSource
    Friend WithEvents p33BindingSource As BindingSource
    Friend WithEvents p34BindingSource As BindingSource
    Friend WithEvents p35BindingSource As BindingSource
    Friend WithEvents p36BindingSource As BindingSource
    Friend WithEvents p38BindingSource As BindingSource
    Friend WithEvents p32TableAdapter As iMoneyDataSetTableAdapters.p32TableAdapter
    Friend WithEvents p33TableAdapter As iMoneyDataSetTableAdapters.p33TableAdapter
    Friend WithEvents p34TableAdapter As iMoneyDataSetTableAdapters.p34TableAdapter
    Friend WithEvents p35TableAdapter As iMoneyDataSetTableAdapters.p35TableAdapter
    Friend WithEvents p36TableAdapter As iMoneyDataSetTableAdapters.p36TableAdapter
    Friend WithEvents p38TableAdapter As iMoneyDataSetTableAdapters.p38TableAdapter
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents p39_1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents P46_1BindingSource As BindingSource
    Friend WithEvents P46_1TableAdapter As iMoneyDataSetTableAdapters.P46_1TableAdapter
    Friend WithEvents p37BindingSource As BindingSource
    Friend WithEvents p39_1TableAdapter As iMoneyDataSetTableAdapters.p39_1TableAdapter
    Friend WithEvents p37TableAdapter As iMoneyDataSetTableAdapters.p37TableAdapter
    Friend WithEvents p22BindingSource As BindingSource
    Friend WithEvents p22_1BindingSource As BindingSource
    Friend WithEvents p22TableAdapter As iMoneyDataSetTableAdapters.p22TableAdapter
    Friend WithEvents p22_1TableAdapter As iMoneyDataSetTableAdapters.p22_1TableAdapter
    Friend WithEvents p8BindingSource As BindingSource
    Friend WithEvents p8TableAdapter As iMoneyDataSetTableAdapters.p8TableAdapter
    Friend WithEvents p9BindingSource As BindingSource
    Friend WithEvents p9TableAdapter As iMoneyDataSetTableAdapters.p9TableAdapter
    Friend WithEvents p10BindingSource As BindingSource
    Friend WithEvents p10TableAdapter As iMoneyDataSetTableAdapters.p10TableAdapter
End Class
