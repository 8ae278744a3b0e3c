Partial Public Class iMoneyDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property P42_1() As P42_1DataTable
        Get
            Return Me.tableP42_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property P42_2() As P42_2DataTable
        Get
            Return Me.tableP42_2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property P43() As P43DataTable
        Get
            Return Me.tableP43
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property P43_1() As P43_1DataTable
        Get
            Return Me.tableP43_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property P43_2() As P43_2DataTable
        Get
            Return Me.tableP43_2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property P46() As P46DataTable
        Get
            Return Me.tableP46
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property p44() As p44DataTable
        Get
            Return Me.tablep44
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property p45() As p45DataTable
        Get
            Return Me.tablep45
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RazonS() As RazonSDataTable
        Get
            Return Me.tableRazonS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property p32() As p32DataTable
        Get
            Return Me.tablep32
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property p33() As p33DataTable
        Get
            Return Me.tablep33
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property p34() As p34DataTable
        Get
            Return Me.tablep34
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property p35() As p35DataTable
        Get
            Return Me.tablep35
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property p36() As p36DataTable
        Get
            Return Me.tablep36
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property p38() As p38DataTable
        Get
            Return Me.tablep38
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property p39_1() As p39_1DataTable
        Get
            Return Me.tablep39_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property P46_1() As P46_1DataTable
        Get
            Return Me.tableP46_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property p37() As p37DataTable
        Get
            Return Me.tablep37
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property p22() As p22DataTable
        Get
            Return Me.tablep22
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property p22_1() As p22_1DataTable
        Get
            Return Me.tablep22_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property p8() As p8DataTable
        Get
            Return Me.tablep8
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property p9() As p9DataTable
        Get
            Return Me.tablep9
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property p10() As p10DataTable
        Get
            Return Me.tablep10
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As iMoneyDataSet = CType(MyBase.Clone,iMoneyDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tCiudad")) Is Nothing) Then
                MyBase.Tables.Add(New tCiudadDataTable(ds.Tables("tCiudad")))
            End If
            If (Not (ds.Tables("tCliente")) Is Nothing) Then
                MyBase.Tables.Add(New tClienteDataTable(ds.Tables("tCliente")))
            End If
            If (Not (ds.Tables("tDivisas")) Is Nothing) Then
                MyBase.Tables.Add(New tDivisasDataTable(ds.Tables("tDivisas")))
            End If
            If (Not (ds.Tables("tDomicilios")) Is Nothing) Then
                MyBase.Tables.Add(New tDomiciliosDataTable(ds.Tables("tDomicilios")))
            End If
            If (Not (ds.Tables("tDotsRets")) Is Nothing) Then
                MyBase.Tables.Add(New tDotsRetsDataTable(ds.Tables("tDotsRets")))
            End If
            If (Not (ds.Tables("tDummyExist")) Is Nothing) Then
                MyBase.Tables.Add(New tDummyExistDataTable(ds.Tables("tDummyExist")))
            End If
            If (Not (ds.Tables("tEmpenos")) Is Nothing) Then
                MyBase.Tables.Add(New tEmpenosDataTable(ds.Tables("tEmpenos")))
            End If
            If (Not (ds.Tables("tEmpresa")) Is Nothing) Then
                MyBase.Tables.Add(New tEmpresaDataTable(ds.Tables("tEmpresa")))
            End If
            If (Not (ds.Tables("tEmps")) Is Nothing) Then
                MyBase.Tables.Add(New tEmpsDataTable(ds.Tables("tEmps")))
            End If
            If (Not (ds.Tables("tEstados")) Is Nothing) Then
                MyBase.Tables.Add(New tEstadosDataTable(ds.Tables("tEstados")))
            End If
            If (Not (ds.Tables("tGrupos")) Is Nothing) Then
                MyBase.Tables.Add(New tGruposDataTable(ds.Tables("tGrupos")))
            End If
            If (Not (ds.Tables("tIdentificaciones")) Is Nothing) Then
                MyBase.Tables.Add(New tIdentificacionesDataTable(ds.Tables("tIdentificaciones")))
            End If
            If (Not (ds.Tables("tImagenes")) Is Nothing) Then
                MyBase.Tables.Add(New tImagenesDataTable(ds.Tables("tImagenes")))
            End If
            If (Not (ds.Tables("tImgEmpe")) Is Nothing) Then
                MyBase.Tables.Add(New tImgEmpeDataTable(ds.Tables("tImgEmpe")))
            End If
            If (Not (ds.Tables("tInEgCompany")) Is Nothing) Then
                MyBase.Tables.Add(New tInEgCompanyDataTable(ds.Tables("tInEgCompany")))
            End If
            If (Not (ds.Tables("tIngEgrCltes")) Is Nothing) Then
                MyBase.Tables.Add(New tIngEgrCltesDataTable(ds.Tables("tIngEgrCltes")))
            End If
            If (Not (ds.Tables("tMatrizRiesgo")) Is Nothing) Then
                MyBase.Tables.Add(New tMatrizRiesgoDataTable(ds.Tables("tMatrizRiesgo")))
            End If
            If (Not (ds.Tables("tMedReci")) Is Nothing) Then
                MyBase.Tables.Add(New tMedReciDataTable(ds.Tables("tMedReci")))
            End If
            If (Not (ds.Tables("tMensaje")) Is Nothing) Then
                MyBase.Tables.Add(New tMensajeDataTable(ds.Tables("tMensaje")))
            End If
            If (Not (ds.Tables("tMovtos")) Is Nothing) Then
                MyBase.Tables.Add(New tMovtosDataTable(ds.Tables("tMovtos")))
            End If
            If (Not (ds.Tables("tMsgInterno")) Is Nothing) Then
                MyBase.Tables.Add(New tMsgInternoDataTable(ds.Tables("tMsgInterno")))
            End If
            If (Not (ds.Tables("tNivelAlertaOps")) Is Nothing) Then
                MyBase.Tables.Add(New tNivelAlertaOpsDataTable(ds.Tables("tNivelAlertaOps")))
            End If
            If (Not (ds.Tables("tNiveles")) Is Nothing) Then
                MyBase.Tables.Add(New tNivelesDataTable(ds.Tables("tNiveles")))
            End If
            If (Not (ds.Tables("tNivRiesgo")) Is Nothing) Then
                MyBase.Tables.Add(New tNivRiesgoDataTable(ds.Tables("tNivRiesgo")))
            End If
            If (Not (ds.Tables("tNoEnvSQL")) Is Nothing) Then
                MyBase.Tables.Add(New tNoEnvSQLDataTable(ds.Tables("tNoEnvSQL")))
            End If
            If (Not (ds.Tables("tOrdenes")) Is Nothing) Then
                MyBase.Tables.Add(New tOrdenesDataTable(ds.Tables("tOrdenes")))
            End If
            If (Not (ds.Tables("tOrdMovs")) Is Nothing) Then
                MyBase.Tables.Add(New tOrdMovsDataTable(ds.Tables("tOrdMovs")))
            End If
            If (Not (ds.Tables("tPagares")) Is Nothing) Then
                MyBase.Tables.Add(New tPagaresDataTable(ds.Tables("tPagares")))
            End If
            If (Not (ds.Tables("tPagCheqNeg")) Is Nothing) Then
                MyBase.Tables.Add(New tPagCheqNegDataTable(ds.Tables("tPagCheqNeg")))
            End If
            If (Not (ds.Tables("tPagEmpe")) Is Nothing) Then
                MyBase.Tables.Add(New tPagEmpeDataTable(ds.Tables("tPagEmpe")))
            End If
            If (Not (ds.Tables("tPaises")) Is Nothing) Then
                MyBase.Tables.Add(New tPaisesDataTable(ds.Tables("tPaises")))
            End If
            If (Not (ds.Tables("tPartFactura")) Is Nothing) Then
                MyBase.Tables.Add(New tPartFacturaDataTable(ds.Tables("tPartFactura")))
            End If
            If (Not (ds.Tables("tPartidasEmpeno")) Is Nothing) Then
                MyBase.Tables.Add(New tPartidasEmpenoDataTable(ds.Tables("tPartidasEmpeno")))
            End If
            If (Not (ds.Tables("tPersonas")) Is Nothing) Then
                MyBase.Tables.Add(New tPersonasDataTable(ds.Tables("tPersonas")))
            End If
            If (Not (ds.Tables("tPolizas")) Is Nothing) Then
                MyBase.Tables.Add(New tPolizasDataTable(ds.Tables("tPolizas")))
            End If
            If (Not (ds.Tables("tPosicion")) Is Nothing) Then
                MyBase.Tables.Add(New tPosicionDataTable(ds.Tables("tPosicion")))
            End If
            If (Not (ds.Tables("tProces")) Is Nothing) Then
                MyBase.Tables.Add(New tProcesDataTable(ds.Tables("tProces")))
            End If
            If (Not (ds.Tables("tProds")) Is Nothing) Then
                MyBase.Tables.Add(New tProdsDataTable(ds.Tables("tProds")))
            End If
            If (Not (ds.Tables("tRelCltes")) Is Nothing) Then
                MyBase.Tables.Add(New tRelCltesDataTable(ds.Tables("tRelCltes")))
            End If
            If (Not (ds.Tables("tRelCltesPers")) Is Nothing) Then
                MyBase.Tables.Add(New tRelCltesPersDataTable(ds.Tables("tRelCltesPers")))
            End If
            If (Not (ds.Tables("tRelCltesTemp")) Is Nothing) Then
                MyBase.Tables.Add(New tRelCltesTempDataTable(ds.Tables("tRelCltesTemp")))
            End If
            If (Not (ds.Tables("tRelevan")) Is Nothing) Then
                MyBase.Tables.Add(New tRelevanDataTable(ds.Tables("tRelevan")))
            End If
            If (Not (ds.Tables("tRelTipos")) Is Nothing) Then
                MyBase.Tables.Add(New tRelTiposDataTable(ds.Tables("tRelTipos")))
            End If
            If (Not (ds.Tables("tRemates")) Is Nothing) Then
                MyBase.Tables.Add(New tRematesDataTable(ds.Tables("tRemates")))
            End If
            If (Not (ds.Tables("tRemEmpe")) Is Nothing) Then
                MyBase.Tables.Add(New tRemEmpeDataTable(ds.Tables("tRemEmpe")))
            End If
            If (Not (ds.Tables("tSalCltes")) Is Nothing) Then
                MyBase.Tables.Add(New tSalCltesDataTable(ds.Tables("tSalCltes")))
            End If
            If (Not (ds.Tables("tSalCompay")) Is Nothing) Then
                MyBase.Tables.Add(New tSalCompayDataTable(ds.Tables("tSalCompay")))
            End If
            If (Not (ds.Tables("tSector")) Is Nothing) Then
                MyBase.Tables.Add(New tSectorDataTable(ds.Tables("tSector")))
            End If
            If (Not (ds.Tables("tServicios")) Is Nothing) Then
                MyBase.Tables.Add(New tServiciosDataTable(ds.Tables("tServicios")))
            End If
            If (Not (ds.Tables("tSistema")) Is Nothing) Then
                MyBase.Tables.Add(New tSistemaDataTable(ds.Tables("tSistema")))
            End If
            If (Not (ds.Tables("tSocios")) Is Nothing) Then
                MyBase.Tables.Add(New tSociosDataTable(ds.Tables("tSocios")))
            End If
            If (Not (ds.Tables("tStrucFact")) Is Nothing) Then
                MyBase.Tables.Add(New tStrucFactDataTable(ds.Tables("tStrucFact")))
            End If
            If (Not (ds.Tables("tTelefonos")) Is Nothing) Then
                MyBase.Tables.Add(New tTelefonosDataTable(ds.Tables("tTelefonos")))
            End If
            If (Not (ds.Tables("tTempCotiz")) Is Nothing) Then
                MyBase.Tables.Add(New tTempCotizDataTable(ds.Tables("tTempCotiz")))
            End If
            If (Not (ds.Tables("tTempECCompany")) Is Nothing) Then
                MyBase.Tables.Add(New tTempECCompanyDataTable(ds.Tables("tTempECCompany")))
            End If
            If (Not (ds.Tables("tTempExist")) Is Nothing) Then
                MyBase.Tables.Add(New tTempExistDataTable(ds.Tables("tTempExist")))
            End If
            If (Not (ds.Tables("tTempFoto")) Is Nothing) Then
                MyBase.Tables.Add(New tTempFotoDataTable(ds.Tables("tTempFoto")))
            End If
            If (Not (ds.Tables("tTempMonTot")) Is Nothing) Then
                MyBase.Tables.Add(New tTempMonTotDataTable(ds.Tables("tTempMonTot")))
            End If
            If (Not (ds.Tables("tTempMovtos")) Is Nothing) Then
                MyBase.Tables.Add(New tTempMovtosDataTable(ds.Tables("tTempMovtos")))
            End If
            If (Not (ds.Tables("tTempNombresComp")) Is Nothing) Then
                MyBase.Tables.Add(New tTempNombresCompDataTable(ds.Tables("tTempNombresComp")))
            End If
            If (Not (ds.Tables("tTempOrd")) Is Nothing) Then
                MyBase.Tables.Add(New tTempOrdDataTable(ds.Tables("tTempOrd")))
            End If
            If (Not (ds.Tables("tTempPosicion")) Is Nothing) Then
                MyBase.Tables.Add(New tTempPosicionDataTable(ds.Tables("tTempPosicion")))
            End If
            If (Not (ds.Tables("tTempQeQ")) Is Nothing) Then
                MyBase.Tables.Add(New tTempQeQDataTable(ds.Tables("tTempQeQ")))
            End If
            If (Not (ds.Tables("tTempQuantum")) Is Nothing) Then
                MyBase.Tables.Add(New tTempQuantumDataTable(ds.Tables("tTempQuantum")))
            End If
            If (Not (ds.Tables("tTipos")) Is Nothing) Then
                MyBase.Tables.Add(New tTiposDataTable(ds.Tables("tTipos")))
            End If
            If (Not (ds.Tables("tTiposDocto")) Is Nothing) Then
                MyBase.Tables.Add(New tTiposDoctoDataTable(ds.Tables("tTiposDocto")))
            End If
            If (Not (ds.Tables("tTiposId")) Is Nothing) Then
                MyBase.Tables.Add(New tTiposIdDataTable(ds.Tables("tTiposId")))
            End If
            If (Not (ds.Tables("tTmpECClte")) Is Nothing) Then
                MyBase.Tables.Add(New tTmpECClteDataTable(ds.Tables("tTmpECClte")))
            End If
            If (Not (ds.Tables("tUnidades")) Is Nothing) Then
                MyBase.Tables.Add(New tUnidadesDataTable(ds.Tables("tUnidades")))
            End If
            If (Not (ds.Tables("tUsrDetecBloq")) Is Nothing) Then
                MyBase.Tables.Add(New tUsrDetecBloqDataTable(ds.Tables("tUsrDetecBloq")))
            End If
            If (Not (ds.Tables("p39")) Is Nothing) Then
                MyBase.Tables.Add(New p39DataTable(ds.Tables("p39")))
            End If
            If (Not (ds.Tables("P42")) Is Nothing) Then
                MyBase.Tables.Add(New P42DataTable(ds.Tables("P42")))
            End If
            If (Not (ds.Tables("P42_1")) Is Nothing) Then
                MyBase.Tables.Add(New P42_1DataTable(ds.Tables("P42_1")))
            End If
            If (Not (ds.Tables("P42_2")) Is Nothing) Then
                MyBase.Tables.Add(New P42_2DataTable(ds.Tables("P42_2")))
            End If
            If (Not (ds.Tables("P43")) Is Nothing) Then
                MyBase.Tables.Add(New P43DataTable(ds.Tables("P43")))
            End If
            If (Not (ds.Tables("P43_1")) Is Nothing) Then
                MyBase.Tables.Add(New P43_1DataTable(ds.Tables("P43_1")))
            End If
            If (Not (ds.Tables("P43_2")) Is Nothing) Then
                MyBase.Tables.Add(New P43_2DataTable(ds.Tables("P43_2")))
            End If
            If (Not (ds.Tables("P46")) Is Nothing) Then
                MyBase.Tables.Add(New P46DataTable(ds.Tables("P46")))
            End If
            If (Not (ds.Tables("p44")) Is Nothing) Then
                MyBase.Tables.Add(New p44DataTable(ds.Tables("p44")))
            End If
            If (Not (ds.Tables("p45")) Is Nothing) Then
                MyBase.Tables.Add(New p45DataTable(ds.Tables("p45")))
            End If
            If (Not (ds.Tables("RazonS")) Is Nothing) Then
                MyBase.Tables.Add(New RazonSDataTable(ds.Tables("RazonS")))
            End If
            If (Not (ds.Tables("p32")) Is Nothing) Then
                MyBase.Tables.Add(New p32DataTable(ds.Tables("p32")))
            End If
            If (Not (ds.Tables("p33")) Is Nothing) Then
                MyBase.Tables.Add(New p33DataTable(ds.Tables("p33")))
            End If
            If (Not (ds.Tables("p34")) Is Nothing) Then
                MyBase.Tables.Add(New p34DataTable(ds.Tables("p34")))
            End If
            If (Not (ds.Tables("p35")) Is Nothing) Then
                MyBase.Tables.Add(New p35DataTable(ds.Tables("p35")))
            End If
            If (Not (ds.Tables("p36")) Is Nothing) Then
                MyBase.Tables.Add(New p36DataTable(ds.Tables("p36")))
            End If
            If (Not (ds.Tables("p38")) Is Nothing) Then
                MyBase.Tables.Add(New p38DataTable(ds.Tables("p38")))
            End If
            If (Not (ds.Tables("p39_1")) Is Nothing) Then
                MyBase.Tables.Add(New p39_1DataTable(ds.Tables("p39_1")))
            End If
            If (Not (ds.Tables("P46_1")) Is Nothing) Then
                MyBase.Tables.Add(New P46_1DataTable(ds.Tables("P46_1")))
            End If
            If (Not (ds.Tables("p37")) Is Nothing) Then
                MyBase.Tables.Add(New p37DataTable(ds.Tables("p37")))
            End If
            If (Not (ds.Tables("p22")) Is Nothing) Then
                MyBase.Tables.Add(New p22DataTable(ds.Tables("p22")))
            End If
            If (Not (ds.Tables("p22_1")) Is Nothing) Then
                MyBase.Tables.Add(New p22_1DataTable(ds.Tables("p22_1")))
            End If
            If (Not (ds.Tables("p8")) Is Nothing) Then
                MyBase.Tables.Add(New p8DataTable(ds.Tables("p8")))
            End If
            If (Not (ds.Tables("p9")) Is Nothing) Then
                MyBase.Tables.Add(New p9DataTable(ds.Tables("p9")))
            End If
            If (Not (ds.Tables("p10")) Is Nothing) Then
                MyBase.Tables.Add(New p10DataTable(ds.Tables("p10")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
End Class
