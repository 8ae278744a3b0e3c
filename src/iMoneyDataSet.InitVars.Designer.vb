Partial Public Class iMoneyDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletCiudad = CType(MyBase.Tables("tCiudad"),tCiudadDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletCiudad) Is Nothing) Then
                Me.tabletCiudad.InitVars
            End If
        End If
        Me.tabletCliente = CType(MyBase.Tables("tCliente"),tClienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletCliente) Is Nothing) Then
                Me.tabletCliente.InitVars
            End If
        End If
        Me.tabletDivisas = CType(MyBase.Tables("tDivisas"),tDivisasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletDivisas) Is Nothing) Then
                Me.tabletDivisas.InitVars
            End If
        End If
        Me.tabletDomicilios = CType(MyBase.Tables("tDomicilios"),tDomiciliosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletDomicilios) Is Nothing) Then
                Me.tabletDomicilios.InitVars
            End If
        End If
        Me.tabletDotsRets = CType(MyBase.Tables("tDotsRets"),tDotsRetsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletDotsRets) Is Nothing) Then
                Me.tabletDotsRets.InitVars
            End If
        End If
        Me.tabletDummyExist = CType(MyBase.Tables("tDummyExist"),tDummyExistDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletDummyExist) Is Nothing) Then
                Me.tabletDummyExist.InitVars
            End If
        End If
        Me.tabletEmpenos = CType(MyBase.Tables("tEmpenos"),tEmpenosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletEmpenos) Is Nothing) Then
                Me.tabletEmpenos.InitVars
            End If
        End If
        Me.tabletEmpresa = CType(MyBase.Tables("tEmpresa"),tEmpresaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletEmpresa) Is Nothing) Then
                Me.tabletEmpresa.InitVars
            End If
        End If
        Me.tabletEmps = CType(MyBase.Tables("tEmps"),tEmpsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletEmps) Is Nothing) Then
                Me.tabletEmps.InitVars
            End If
        End If
        Me.tabletEstados = CType(MyBase.Tables("tEstados"),tEstadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletEstados) Is Nothing) Then
                Me.tabletEstados.InitVars
            End If
        End If
        Me.tabletGrupos = CType(MyBase.Tables("tGrupos"),tGruposDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletGrupos) Is Nothing) Then
                Me.tabletGrupos.InitVars
            End If
        End If
        Me.tabletIdentificaciones = CType(MyBase.Tables("tIdentificaciones"),tIdentificacionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletIdentificaciones) Is Nothing) Then
                Me.tabletIdentificaciones.InitVars
            End If
        End If
        Me.tabletImagenes = CType(MyBase.Tables("tImagenes"),tImagenesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletImagenes) Is Nothing) Then
                Me.tabletImagenes.InitVars
            End If
        End If
        Me.tabletImgEmpe = CType(MyBase.Tables("tImgEmpe"),tImgEmpeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletImgEmpe) Is Nothing) Then
                Me.tabletImgEmpe.InitVars
            End If
        End If
        Me.tabletInEgCompany = CType(MyBase.Tables("tInEgCompany"),tInEgCompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletInEgCompany) Is Nothing) Then
                Me.tabletInEgCompany.InitVars
            End If
        End If
        Me.tabletIngEgrCltes = CType(MyBase.Tables("tIngEgrCltes"),tIngEgrCltesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletIngEgrCltes) Is Nothing) Then
                Me.tabletIngEgrCltes.InitVars
            End If
        End If
        Me.tabletMatrizRiesgo = CType(MyBase.Tables("tMatrizRiesgo"),tMatrizRiesgoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletMatrizRiesgo) Is Nothing) Then
                Me.tabletMatrizRiesgo.InitVars
            End If
        End If
        Me.tabletMedReci = CType(MyBase.Tables("tMedReci"),tMedReciDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletMedReci) Is Nothing) Then
                Me.tabletMedReci.InitVars
            End If
        End If
        Me.tabletMensaje = CType(MyBase.Tables("tMensaje"),tMensajeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletMensaje) Is Nothing) Then
                Me.tabletMensaje.InitVars
            End If
        End If
        Me.tabletMovtos = CType(MyBase.Tables("tMovtos"),tMovtosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletMovtos) Is Nothing) Then
                Me.tabletMovtos.InitVars
            End If
        End If
        Me.tabletMsgInterno = CType(MyBase.Tables("tMsgInterno"),tMsgInternoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletMsgInterno) Is Nothing) Then
                Me.tabletMsgInterno.InitVars
            End If
        End If
        Me.tabletNivelAlertaOps = CType(MyBase.Tables("tNivelAlertaOps"),tNivelAlertaOpsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletNivelAlertaOps) Is Nothing) Then
                Me.tabletNivelAlertaOps.InitVars
            End If
        End If
        Me.tabletNiveles = CType(MyBase.Tables("tNiveles"),tNivelesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletNiveles) Is Nothing) Then
                Me.tabletNiveles.InitVars
            End If
        End If
        Me.tabletNivRiesgo = CType(MyBase.Tables("tNivRiesgo"),tNivRiesgoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletNivRiesgo) Is Nothing) Then
                Me.tabletNivRiesgo.InitVars
            End If
        End If
        Me.tabletNoEnvSQL = CType(MyBase.Tables("tNoEnvSQL"),tNoEnvSQLDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletNoEnvSQL) Is Nothing) Then
                Me.tabletNoEnvSQL.InitVars
            End If
        End If
        Me.tabletOrdenes = CType(MyBase.Tables("tOrdenes"),tOrdenesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletOrdenes) Is Nothing) Then
                Me.tabletOrdenes.InitVars
            End If
        End If
        Me.tabletOrdMovs = CType(MyBase.Tables("tOrdMovs"),tOrdMovsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletOrdMovs) Is Nothing) Then
                Me.tabletOrdMovs.InitVars
            End If
        End If
        Me.tabletPagares = CType(MyBase.Tables("tPagares"),tPagaresDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletPagares) Is Nothing) Then
                Me.tabletPagares.InitVars
            End If
        End If
        Me.tabletPagCheqNeg = CType(MyBase.Tables("tPagCheqNeg"),tPagCheqNegDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletPagCheqNeg) Is Nothing) Then
                Me.tabletPagCheqNeg.InitVars
            End If
        End If
        Me.tabletPagEmpe = CType(MyBase.Tables("tPagEmpe"),tPagEmpeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletPagEmpe) Is Nothing) Then
                Me.tabletPagEmpe.InitVars
            End If
        End If
        Me.tabletPaises = CType(MyBase.Tables("tPaises"),tPaisesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletPaises) Is Nothing) Then
                Me.tabletPaises.InitVars
            End If
        End If
        Me.tabletPartFactura = CType(MyBase.Tables("tPartFactura"),tPartFacturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletPartFactura) Is Nothing) Then
                Me.tabletPartFactura.InitVars
            End If
        End If
        Me.tabletPartidasEmpeno = CType(MyBase.Tables("tPartidasEmpeno"),tPartidasEmpenoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletPartidasEmpeno) Is Nothing) Then
                Me.tabletPartidasEmpeno.InitVars
            End If
        End If
        Me.tabletPersonas = CType(MyBase.Tables("tPersonas"),tPersonasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletPersonas) Is Nothing) Then
                Me.tabletPersonas.InitVars
            End If
        End If
        Me.tabletPolizas = CType(MyBase.Tables("tPolizas"),tPolizasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletPolizas) Is Nothing) Then
                Me.tabletPolizas.InitVars
            End If
        End If
        Me.tabletPosicion = CType(MyBase.Tables("tPosicion"),tPosicionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletPosicion) Is Nothing) Then
                Me.tabletPosicion.InitVars
            End If
        End If
        Me.tabletProces = CType(MyBase.Tables("tProces"),tProcesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletProces) Is Nothing) Then
                Me.tabletProces.InitVars
            End If
        End If
        Me.tabletProds = CType(MyBase.Tables("tProds"),tProdsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletProds) Is Nothing) Then
                Me.tabletProds.InitVars
            End If
        End If
        Me.tabletRelCltes = CType(MyBase.Tables("tRelCltes"),tRelCltesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletRelCltes) Is Nothing) Then
                Me.tabletRelCltes.InitVars
            End If
        End If
        Me.tabletRelCltesPers = CType(MyBase.Tables("tRelCltesPers"),tRelCltesPersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletRelCltesPers) Is Nothing) Then
                Me.tabletRelCltesPers.InitVars
            End If
        End If
        Me.tabletRelCltesTemp = CType(MyBase.Tables("tRelCltesTemp"),tRelCltesTempDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletRelCltesTemp) Is Nothing) Then
                Me.tabletRelCltesTemp.InitVars
            End If
        End If
        Me.tabletRelevan = CType(MyBase.Tables("tRelevan"),tRelevanDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletRelevan) Is Nothing) Then
                Me.tabletRelevan.InitVars
            End If
        End If
        Me.tabletRelTipos = CType(MyBase.Tables("tRelTipos"),tRelTiposDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletRelTipos) Is Nothing) Then
                Me.tabletRelTipos.InitVars
            End If
        End If
        Me.tabletRemates = CType(MyBase.Tables("tRemates"),tRematesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletRemates) Is Nothing) Then
                Me.tabletRemates.InitVars
            End If
        End If
        Me.tabletRemEmpe = CType(MyBase.Tables("tRemEmpe"),tRemEmpeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletRemEmpe) Is Nothing) Then
                Me.tabletRemEmpe.InitVars
            End If
        End If
        Me.tabletSalCltes = CType(MyBase.Tables("tSalCltes"),tSalCltesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletSalCltes) Is Nothing) Then
                Me.tabletSalCltes.InitVars
            End If
        End If
        Me.tabletSalCompay = CType(MyBase.Tables("tSalCompay"),tSalCompayDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletSalCompay) Is Nothing) Then
                Me.tabletSalCompay.InitVars
            End If
        End If
        Me.tabletSector = CType(MyBase.Tables("tSector"),tSectorDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletSector) Is Nothing) Then
                Me.tabletSector.InitVars
            End If
        End If
        Me.tabletServicios = CType(MyBase.Tables("tServicios"),tServiciosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletServicios) Is Nothing) Then
                Me.tabletServicios.InitVars
            End If
        End If
        Me.tabletSistema = CType(MyBase.Tables("tSistema"),tSistemaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletSistema) Is Nothing) Then
                Me.tabletSistema.InitVars
            End If
        End If
        Me.tabletSocios = CType(MyBase.Tables("tSocios"),tSociosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletSocios) Is Nothing) Then
                Me.tabletSocios.InitVars
            End If
        End If
        Me.tabletStrucFact = CType(MyBase.Tables("tStrucFact"),tStrucFactDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletStrucFact) Is Nothing) Then
                Me.tabletStrucFact.InitVars
            End If
        End If
        Me.tabletTelefonos = CType(MyBase.Tables("tTelefonos"),tTelefonosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletTelefonos) Is Nothing) Then
                Me.tabletTelefonos.InitVars
            End If
        End If
        Me.tabletTempCotiz = CType(MyBase.Tables("tTempCotiz"),tTempCotizDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletTempCotiz) Is Nothing) Then
                Me.tabletTempCotiz.InitVars
            End If
        End If
        Me.tabletTempECCompany = CType(MyBase.Tables("tTempECCompany"),tTempECCompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletTempECCompany) Is Nothing) Then
                Me.tabletTempECCompany.InitVars
            End If
        End If
        Me.tabletTempExist = CType(MyBase.Tables("tTempExist"),tTempExistDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletTempExist) Is Nothing) Then
                Me.tabletTempExist.InitVars
            End If
        End If
        Me.tabletTempFoto = CType(MyBase.Tables("tTempFoto"),tTempFotoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletTempFoto) Is Nothing) Then
                Me.tabletTempFoto.InitVars
            End If
        End If
        Me.tabletTempMonTot = CType(MyBase.Tables("tTempMonTot"),tTempMonTotDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletTempMonTot) Is Nothing) Then
                Me.tabletTempMonTot.InitVars
            End If
        End If
        Me.tabletTempMovtos = CType(MyBase.Tables("tTempMovtos"),tTempMovtosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletTempMovtos) Is Nothing) Then
                Me.tabletTempMovtos.InitVars
            End If
        End If
        Me.tabletTempNombresComp = CType(MyBase.Tables("tTempNombresComp"),tTempNombresCompDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletTempNombresComp) Is Nothing) Then
                Me.tabletTempNombresComp.InitVars
            End If
        End If
        Me.tabletTempOrd = CType(MyBase.Tables("tTempOrd"),tTempOrdDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletTempOrd) Is Nothing) Then
                Me.tabletTempOrd.InitVars
            End If
        End If
        Me.tabletTempPosicion = CType(MyBase.Tables("tTempPosicion"),tTempPosicionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletTempPosicion) Is Nothing) Then
                Me.tabletTempPosicion.InitVars
            End If
        End If
        Me.tabletTempQeQ = CType(MyBase.Tables("tTempQeQ"),tTempQeQDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletTempQeQ) Is Nothing) Then
                Me.tabletTempQeQ.InitVars
            End If
        End If
        Me.tabletTempQuantum = CType(MyBase.Tables("tTempQuantum"),tTempQuantumDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletTempQuantum) Is Nothing) Then
                Me.tabletTempQuantum.InitVars
            End If
        End If
        Me.tabletTipos = CType(MyBase.Tables("tTipos"),tTiposDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletTipos) Is Nothing) Then
                Me.tabletTipos.InitVars
            End If
        End If
        Me.tabletTiposDocto = CType(MyBase.Tables("tTiposDocto"),tTiposDoctoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletTiposDocto) Is Nothing) Then
                Me.tabletTiposDocto.InitVars
            End If
        End If
        Me.tabletTiposId = CType(MyBase.Tables("tTiposId"),tTiposIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletTiposId) Is Nothing) Then
                Me.tabletTiposId.InitVars
            End If
        End If
        Me.tabletTmpECClte = CType(MyBase.Tables("tTmpECClte"),tTmpECClteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletTmpECClte) Is Nothing) Then
                Me.tabletTmpECClte.InitVars
            End If
        End If
        Me.tabletUnidades = CType(MyBase.Tables("tUnidades"),tUnidadesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletUnidades) Is Nothing) Then
                Me.tabletUnidades.InitVars
            End If
        End If
        Me.tabletUsrDetecBloq = CType(MyBase.Tables("tUsrDetecBloq"),tUsrDetecBloqDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletUsrDetecBloq) Is Nothing) Then
                Me.tabletUsrDetecBloq.InitVars
            End If
        End If
        Me.tablep39 = CType(MyBase.Tables("p39"),p39DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep39) Is Nothing) Then
                Me.tablep39.InitVars
            End If
        End If
        Me.tableP42 = CType(MyBase.Tables("P42"),P42DataTable)
        If (initTable = true) Then
            If (Not (Me.tableP42) Is Nothing) Then
                Me.tableP42.InitVars
            End If
        End If
        Me.tableP42_1 = CType(MyBase.Tables("P42_1"),P42_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableP42_1) Is Nothing) Then
                Me.tableP42_1.InitVars
            End If
        End If
        Me.tableP42_2 = CType(MyBase.Tables("P42_2"),P42_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableP42_2) Is Nothing) Then
                Me.tableP42_2.InitVars
            End If
        End If
        Me.tableP43 = CType(MyBase.Tables("P43"),P43DataTable)
        If (initTable = true) Then
            If (Not (Me.tableP43) Is Nothing) Then
                Me.tableP43.InitVars
            End If
        End If
        Me.tableP43_1 = CType(MyBase.Tables("P43_1"),P43_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableP43_1) Is Nothing) Then
                Me.tableP43_1.InitVars
            End If
        End If
        Me.tableP43_2 = CType(MyBase.Tables("P43_2"),P43_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableP43_2) Is Nothing) Then
                Me.tableP43_2.InitVars
            End If
        End If
        Me.tableP46 = CType(MyBase.Tables("P46"),P46DataTable)
        If (initTable = true) Then
            If (Not (Me.tableP46) Is Nothing) Then
                Me.tableP46.InitVars
            End If
        End If
        Me.tablep44 = CType(MyBase.Tables("p44"),p44DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep44) Is Nothing) Then
                Me.tablep44.InitVars
            End If
        End If
        Me.tablep45 = CType(MyBase.Tables("p45"),p45DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep45) Is Nothing) Then
                Me.tablep45.InitVars
            End If
        End If
        Me.tableRazonS = CType(MyBase.Tables("RazonS"),RazonSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRazonS) Is Nothing) Then
                Me.tableRazonS.InitVars
            End If
        End If
        Me.tablep32 = CType(MyBase.Tables("p32"),p32DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep32) Is Nothing) Then
                Me.tablep32.InitVars
            End If
        End If
        Me.tablep33 = CType(MyBase.Tables("p33"),p33DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep33) Is Nothing) Then
                Me.tablep33.InitVars
            End If
        End If
        Me.tablep34 = CType(MyBase.Tables("p34"),p34DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep34) Is Nothing) Then
                Me.tablep34.InitVars
            End If
        End If
        Me.tablep35 = CType(MyBase.Tables("p35"),p35DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep35) Is Nothing) Then
                Me.tablep35.InitVars
            End If
        End If
        Me.tablep36 = CType(MyBase.Tables("p36"),p36DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep36) Is Nothing) Then
                Me.tablep36.InitVars
            End If
        End If
        Me.tablep38 = CType(MyBase.Tables("p38"),p38DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep38) Is Nothing) Then
                Me.tablep38.InitVars
            End If
        End If
        Me.tablep39_1 = CType(MyBase.Tables("p39_1"),p39_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep39_1) Is Nothing) Then
                Me.tablep39_1.InitVars
            End If
        End If
        Me.tableP46_1 = CType(MyBase.Tables("P46_1"),P46_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableP46_1) Is Nothing) Then
                Me.tableP46_1.InitVars
            End If
        End If
        Me.tablep37 = CType(MyBase.Tables("p37"),p37DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep37) Is Nothing) Then
                Me.tablep37.InitVars
            End If
        End If
        Me.tablep22 = CType(MyBase.Tables("p22"),p22DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep22) Is Nothing) Then
                Me.tablep22.InitVars
            End If
        End If
        Me.tablep22_1 = CType(MyBase.Tables("p22_1"),p22_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep22_1) Is Nothing) Then
                Me.tablep22_1.InitVars
            End If
        End If
        Me.tablep8 = CType(MyBase.Tables("p8"),p8DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep8) Is Nothing) Then
                Me.tablep8.InitVars
            End If
        End If
        Me.tablep9 = CType(MyBase.Tables("p9"),p9DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep9) Is Nothing) Then
                Me.tablep9.InitVars
            End If
        End If
        Me.tablep10 = CType(MyBase.Tables("p10"),p10DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep10) Is Nothing) Then
                Me.tablep10.InitVars
            End If
        End If
    End Sub
    
End Class
