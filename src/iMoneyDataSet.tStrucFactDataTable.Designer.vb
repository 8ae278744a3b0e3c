Partial Public Class iMoneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tStrucFactDataTable
        Inherits Global.System.Data.TypedTableBase(Of tStrucFactRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNumEmp = MyBase.Columns("NumEmp")
            Me.columnbShwProc = MyBase.Columns("bShwProc")
            Me.columnbSvrReal = MyBase.Columns("bSvrReal")
            Me.columnbFactGlobal = MyBase.Columns("bFactGlobal")
            Me.columnsRutaCer = MyBase.Columns("sRutaCer")
            Me.columnsRutaKey = MyBase.Columns("sRutaKey")
            Me.columnsClavePriv = MyBase.Columns("sClavePriv")
            Me.columnsRutaXMLDestino = MyBase.Columns("sRutaXMLDestino")
            Me.columnsNombreArchXLM = MyBase.Columns("sNombreArchXLM")
            Me.columnsRutaLogo = MyBase.Columns("sRutaLogo")
            Me.columnsRFC = MyBase.Columns("sRFC")
            Me.columnsUsuario = MyBase.Columns("sUsuario")
            Me.columnsClave = MyBase.Columns("sClave")
            Me.columntpTipoPac = MyBase.Columns("tpTipoPac")
            Me.columnsSerie = MyBase.Columns("sSerie")
            Me.columnlFolio = MyBase.Columns("lFolio")
            Me.columndtFecha = MyBase.Columns("dtFecha")
            Me.columnfpFormaPago = MyBase.Columns("fpFormaPago")
            Me.columnsMoneda = MyBase.Columns("sMoneda")
            Me.columndTipoCambio = MyBase.Columns("dTipoCambio")
            Me.columntcTipoComprobante = MyBase.Columns("tcTipoComprobante")
            Me.columnmpMetodoPago = MyBase.Columns("mpMetodoPago")
            Me.columnleLugarExpedicion = MyBase.Columns("leLugarExpedicion")
            Me.columnsEmRFC = MyBase.Columns("sEmRFC")
            Me.columnsEmNombre = MyBase.Columns("sEmNombre")
            Me.columnsEmDirCalle = MyBase.Columns("sEmDirCalle")
            Me.columnsEmDirNoExt = MyBase.Columns("sEmDirNoExt")
            Me.columnsEmDirNoInt = MyBase.Columns("sEmDirNoInt")
            Me.columnsEmDirColonia = MyBase.Columns("sEmDirColonia")
            Me.columnsEmDirLocalidad = MyBase.Columns("sEmDirLocalidad")
            Me.columnsEmDirReferencia = MyBase.Columns("sEmDirReferencia")
            Me.columnsEmDirMunicipio = MyBase.Columns("sEmDirMunicipio")
            Me.columnsEmDirEstado = MyBase.Columns("sEmDirEstado")
            Me.columnsEmDirPais = MyBase.Columns("sEmDirPais")
            Me.columnsEmDirCP = MyBase.Columns("sEmDirCP")
            Me.columnsRegistroCC = MyBase.Columns("sRegistroCC")
            Me.columndtFechaRegCC = MyBase.Columns("dtFechaRegCC")
            Me.columnbMuestraDomFiscal = MyBase.Columns("bMuestraDomFiscal")
            Me.columnbEsSucursal = MyBase.Columns("bEsSucursal")
            Me.columnsExpDirCalle = MyBase.Columns("sExpDirCalle")
            Me.columnsExpDirNoExt = MyBase.Columns("sExpDirNoExt")
            Me.columnsExpDirNoInt = MyBase.Columns("sExpDirNoInt")
            Me.columnsExpDirColonia = MyBase.Columns("sExpDirColonia")
            Me.columnsExpDirLocalidad = MyBase.Columns("sExpDirLocalidad")
            Me.columnsExpDirReferencia = MyBase.Columns("sExpDirReferencia")
            Me.columnsExpDirMunicipio = MyBase.Columns("sExpDirMunicipio")
            Me.columnsExpDirEstado = MyBase.Columns("sExpDirEstado")
            Me.columnsExpDirPais = MyBase.Columns("sExpDirPais")
            Me.columnsExpDirCP = MyBase.Columns("sExpDirCP")
            Me.columnbMuestraLugarExp = MyBase.Columns("bMuestraLugarExp")
            Me.columnbExpEnDomEm = MyBase.Columns("bExpEnDomEm")
            Me.columnsRegimen = MyBase.Columns("sRegimen")
            Me.columnsReRFC = MyBase.Columns("sReRFC")
            Me.columnsReNombre = MyBase.Columns("sReNombre")
            Me.columnsReDirCalle = MyBase.Columns("sReDirCalle")
            Me.columnsReDirNoExt = MyBase.Columns("sReDirNoExt")
            Me.columnsReDirNoInt = MyBase.Columns("sReDirNoInt")
            Me.columnsReDirColonia = MyBase.Columns("sReDirColonia")
            Me.columnsReDirLocalidad = MyBase.Columns("sReDirLocalidad")
            Me.columnsReDirReferencia = MyBase.Columns("sReDirReferencia")
            Me.columnsReDirMunicipio = MyBase.Columns("sReDirMunicipio")
            Me.columnsReDirEstado = MyBase.Columns("sReDirEstado")
            Me.columnsReDirPais = MyBase.Columns("sReDirPais")
            Me.columnsReDirCP = MyBase.Columns("sReDirCP")
            Me.columnusUsoCFDI = MyBase.Columns("usUsoCFDI")
            Me.columnbMuestraDom = MyBase.Columns("bMuestraDom")
            Me.columndtoTipoOperacion = MyBase.Columns("dtoTipoOperacion")
            Me.columnbTimbrar = MyBase.Columns("bTimbrar")
            Me.columnsObservaciones = MyBase.Columns("sObservaciones")
            Me.columnsCFDI_UUID = MyBase.Columns("sCFDI_UUID")
            Me.columnbCFDI_Exito = MyBase.Columns("bCFDI_Exito")
            Me.columnsCFDI_Error = MyBase.Columns("sCFDI_Error")
            Me.columnsCFDI_Msj = MyBase.Columns("sCFDI_Msj")
            Me.columnsMoney_Tipo = MyBase.Columns("sMoney_Tipo")
            Me.columndtMoney_Fecha = MyBase.Columns("dtMoney_Fecha")
            Me.columndtMoney_Time = MyBase.Columns("dtMoney_Time")
            Me.columnsMoney_CveClte = MyBase.Columns("sMoney_CveClte")
            Me.columndMoney_Subtotal = MyBase.Columns("dMoney_Subtotal")
            Me.columnsMoney_UserName = MyBase.Columns("sMoney_UserName")
            Me.columnbMoney_Procesado = MyBase.Columns("bMoney_Procesado")
            Me.columndtMoney_FechaProceso = MyBase.Columns("dtMoney_FechaProceso")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNumEmp = New Global.System.Data.DataColumn("NumEmp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumEmp)
            Me.columnbShwProc = New Global.System.Data.DataColumn("bShwProc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbShwProc)
            Me.columnbSvrReal = New Global.System.Data.DataColumn("bSvrReal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbSvrReal)
            Me.columnbFactGlobal = New Global.System.Data.DataColumn("bFactGlobal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbFactGlobal)
            Me.columnsRutaCer = New Global.System.Data.DataColumn("sRutaCer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsRutaCer)
            Me.columnsRutaKey = New Global.System.Data.DataColumn("sRutaKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsRutaKey)
            Me.columnsClavePriv = New Global.System.Data.DataColumn("sClavePriv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsClavePriv)
            Me.columnsRutaXMLDestino = New Global.System.Data.DataColumn("sRutaXMLDestino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsRutaXMLDestino)
            Me.columnsNombreArchXLM = New Global.System.Data.DataColumn("sNombreArchXLM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsNombreArchXLM)
            Me.columnsRutaLogo = New Global.System.Data.DataColumn("sRutaLogo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsRutaLogo)
            Me.columnsRFC = New Global.System.Data.DataColumn("sRFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsRFC)
            Me.columnsUsuario = New Global.System.Data.DataColumn("sUsuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsUsuario)
            Me.columnsClave = New Global.System.Data.DataColumn("sClave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsClave)
            Me.columntpTipoPac = New Global.System.Data.DataColumn("tpTipoPac", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntpTipoPac)
            Me.columnsSerie = New Global.System.Data.DataColumn("sSerie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsSerie)
            Me.columnlFolio = New Global.System.Data.DataColumn("lFolio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlFolio)
            Me.columndtFecha = New Global.System.Data.DataColumn("dtFecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtFecha)
            Me.columnfpFormaPago = New Global.System.Data.DataColumn("fpFormaPago", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpFormaPago)
            Me.columnsMoneda = New Global.System.Data.DataColumn("sMoneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMoneda)
            Me.columndTipoCambio = New Global.System.Data.DataColumn("dTipoCambio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndTipoCambio)
            Me.columntcTipoComprobante = New Global.System.Data.DataColumn("tcTipoComprobante", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntcTipoComprobante)
            Me.columnmpMetodoPago = New Global.System.Data.DataColumn("mpMetodoPago", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmpMetodoPago)
            Me.columnleLugarExpedicion = New Global.System.Data.DataColumn("leLugarExpedicion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnleLugarExpedicion)
            Me.columnsEmRFC = New Global.System.Data.DataColumn("sEmRFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsEmRFC)
            Me.columnsEmNombre = New Global.System.Data.DataColumn("sEmNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsEmNombre)
            Me.columnsEmDirCalle = New Global.System.Data.DataColumn("sEmDirCalle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsEmDirCalle)
            Me.columnsEmDirNoExt = New Global.System.Data.DataColumn("sEmDirNoExt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsEmDirNoExt)
            Me.columnsEmDirNoInt = New Global.System.Data.DataColumn("sEmDirNoInt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsEmDirNoInt)
            Me.columnsEmDirColonia = New Global.System.Data.DataColumn("sEmDirColonia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsEmDirColonia)
            Me.columnsEmDirLocalidad = New Global.System.Data.DataColumn("sEmDirLocalidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsEmDirLocalidad)
            Me.columnsEmDirReferencia = New Global.System.Data.DataColumn("sEmDirReferencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsEmDirReferencia)
            Me.columnsEmDirMunicipio = New Global.System.Data.DataColumn("sEmDirMunicipio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsEmDirMunicipio)
            Me.columnsEmDirEstado = New Global.System.Data.DataColumn("sEmDirEstado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsEmDirEstado)
            Me.columnsEmDirPais = New Global.System.Data.DataColumn("sEmDirPais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsEmDirPais)
            Me.columnsEmDirCP = New Global.System.Data.DataColumn("sEmDirCP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsEmDirCP)
            Me.columnsRegistroCC = New Global.System.Data.DataColumn("sRegistroCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsRegistroCC)
            Me.columndtFechaRegCC = New Global.System.Data.DataColumn("dtFechaRegCC", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtFechaRegCC)
            Me.columnbMuestraDomFiscal = New Global.System.Data.DataColumn("bMuestraDomFiscal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbMuestraDomFiscal)
            Me.columnbEsSucursal = New Global.System.Data.DataColumn("bEsSucursal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbEsSucursal)
            Me.columnsExpDirCalle = New Global.System.Data.DataColumn("sExpDirCalle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsExpDirCalle)
            Me.columnsExpDirNoExt = New Global.System.Data.DataColumn("sExpDirNoExt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsExpDirNoExt)
            Me.columnsExpDirNoInt = New Global.System.Data.DataColumn("sExpDirNoInt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsExpDirNoInt)
            Me.columnsExpDirColonia = New Global.System.Data.DataColumn("sExpDirColonia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsExpDirColonia)
            Me.columnsExpDirLocalidad = New Global.System.Data.DataColumn("sExpDirLocalidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsExpDirLocalidad)
            Me.columnsExpDirReferencia = New Global.System.Data.DataColumn("sExpDirReferencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsExpDirReferencia)
            Me.columnsExpDirMunicipio = New Global.System.Data.DataColumn("sExpDirMunicipio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsExpDirMunicipio)
            Me.columnsExpDirEstado = New Global.System.Data.DataColumn("sExpDirEstado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsExpDirEstado)
            Me.columnsExpDirPais = New Global.System.Data.DataColumn("sExpDirPais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsExpDirPais)
            Me.columnsExpDirCP = New Global.System.Data.DataColumn("sExpDirCP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsExpDirCP)
            Me.columnbMuestraLugarExp = New Global.System.Data.DataColumn("bMuestraLugarExp", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbMuestraLugarExp)
            Me.columnbExpEnDomEm = New Global.System.Data.DataColumn("bExpEnDomEm", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbExpEnDomEm)
            Me.columnsRegimen = New Global.System.Data.DataColumn("sRegimen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsRegimen)
            Me.columnsReRFC = New Global.System.Data.DataColumn("sReRFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsReRFC)
            Me.columnsReNombre = New Global.System.Data.DataColumn("sReNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsReNombre)
            Me.columnsReDirCalle = New Global.System.Data.DataColumn("sReDirCalle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsReDirCalle)
            Me.columnsReDirNoExt = New Global.System.Data.DataColumn("sReDirNoExt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsReDirNoExt)
            Me.columnsReDirNoInt = New Global.System.Data.DataColumn("sReDirNoInt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsReDirNoInt)
            Me.columnsReDirColonia = New Global.System.Data.DataColumn("sReDirColonia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsReDirColonia)
            Me.columnsReDirLocalidad = New Global.System.Data.DataColumn("sReDirLocalidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsReDirLocalidad)
            Me.columnsReDirReferencia = New Global.System.Data.DataColumn("sReDirReferencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsReDirReferencia)
            Me.columnsReDirMunicipio = New Global.System.Data.DataColumn("sReDirMunicipio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsReDirMunicipio)
            Me.columnsReDirEstado = New Global.System.Data.DataColumn("sReDirEstado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsReDirEstado)
            Me.columnsReDirPais = New Global.System.Data.DataColumn("sReDirPais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsReDirPais)
            Me.columnsReDirCP = New Global.System.Data.DataColumn("sReDirCP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsReDirCP)
            Me.columnusUsoCFDI = New Global.System.Data.DataColumn("usUsoCFDI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusUsoCFDI)
            Me.columnbMuestraDom = New Global.System.Data.DataColumn("bMuestraDom", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbMuestraDom)
            Me.columndtoTipoOperacion = New Global.System.Data.DataColumn("dtoTipoOperacion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtoTipoOperacion)
            Me.columnbTimbrar = New Global.System.Data.DataColumn("bTimbrar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbTimbrar)
            Me.columnsObservaciones = New Global.System.Data.DataColumn("sObservaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsObservaciones)
            Me.columnsCFDI_UUID = New Global.System.Data.DataColumn("sCFDI_UUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsCFDI_UUID)
            Me.columnbCFDI_Exito = New Global.System.Data.DataColumn("bCFDI_Exito", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbCFDI_Exito)
            Me.columnsCFDI_Error = New Global.System.Data.DataColumn("sCFDI_Error", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsCFDI_Error)
            Me.columnsCFDI_Msj = New Global.System.Data.DataColumn("sCFDI_Msj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsCFDI_Msj)
            Me.columnsMoney_Tipo = New Global.System.Data.DataColumn("sMoney_Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMoney_Tipo)
            Me.columndtMoney_Fecha = New Global.System.Data.DataColumn("dtMoney_Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtMoney_Fecha)
            Me.columndtMoney_Time = New Global.System.Data.DataColumn("dtMoney_Time", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtMoney_Time)
            Me.columnsMoney_CveClte = New Global.System.Data.DataColumn("sMoney_CveClte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMoney_CveClte)
            Me.columndMoney_Subtotal = New Global.System.Data.DataColumn("dMoney_Subtotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndMoney_Subtotal)
            Me.columnsMoney_UserName = New Global.System.Data.DataColumn("sMoney_UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMoney_UserName)
            Me.columnbMoney_Procesado = New Global.System.Data.DataColumn("bMoney_Procesado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbMoney_Procesado)
            Me.columndtMoney_FechaProceso = New Global.System.Data.DataColumn("dtMoney_FechaProceso", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtMoney_FechaProceso)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumEmp}, True))
            Me.columnNumEmp.AllowDBNull = False
            Me.columnNumEmp.Unique = True
            Me.columnsRutaCer.MaxLength = 254
            Me.columnsRutaKey.MaxLength = 254
            Me.columnsClavePriv.MaxLength = 30
            Me.columnsRutaXMLDestino.MaxLength = 254
            Me.columnsNombreArchXLM.MaxLength = 254
            Me.columnsRutaLogo.MaxLength = 254
            Me.columnsRFC.MaxLength = 13
            Me.columnsUsuario.MaxLength = 30
            Me.columnsClave.MaxLength = 30
            Me.columnsSerie.MaxLength = 50
            Me.columnsMoneda.MaxLength = 3
            Me.columnleLugarExpedicion.MaxLength = 5
            Me.columnsEmRFC.MaxLength = 13
            Me.columnsEmNombre.MaxLength = 150
            Me.columnsEmDirCalle.MaxLength = 80
            Me.columnsEmDirNoExt.MaxLength = 30
            Me.columnsEmDirNoInt.MaxLength = 30
            Me.columnsEmDirColonia.MaxLength = 50
            Me.columnsEmDirLocalidad.MaxLength = 50
            Me.columnsEmDirReferencia.MaxLength = 254
            Me.columnsEmDirMunicipio.MaxLength = 50
            Me.columnsEmDirEstado.MaxLength = 40
            Me.columnsEmDirPais.MaxLength = 40
            Me.columnsEmDirCP.MaxLength = 5
            Me.columnsRegistroCC.MaxLength = 5
            Me.columnsExpDirCalle.MaxLength = 80
            Me.columnsExpDirNoExt.MaxLength = 30
            Me.columnsExpDirNoInt.MaxLength = 30
            Me.columnsExpDirColonia.MaxLength = 50
            Me.columnsExpDirLocalidad.MaxLength = 50
            Me.columnsExpDirReferencia.MaxLength = 254
            Me.columnsExpDirMunicipio.MaxLength = 50
            Me.columnsExpDirEstado.MaxLength = 40
            Me.columnsExpDirPais.MaxLength = 40
            Me.columnsExpDirCP.MaxLength = 5
            Me.columnsRegimen.MaxLength = 3
            Me.columnsReRFC.MaxLength = 13
            Me.columnsReNombre.MaxLength = 254
            Me.columnsReDirCalle.MaxLength = 100
            Me.columnsReDirNoExt.MaxLength = 30
            Me.columnsReDirNoInt.MaxLength = 30
            Me.columnsReDirColonia.MaxLength = 60
            Me.columnsReDirLocalidad.MaxLength = 50
            Me.columnsReDirReferencia.MaxLength = 254
            Me.columnsReDirMunicipio.MaxLength = 50
            Me.columnsReDirEstado.MaxLength = 40
            Me.columnsReDirPais.MaxLength = 40
            Me.columnsReDirCP.MaxLength = 12
            Me.columnsObservaciones.MaxLength = 254
            Me.columnsCFDI_UUID.MaxLength = 40
            Me.columnsCFDI_Error.MaxLength = 254
            Me.columnsCFDI_Msj.MaxLength = 536870910
            Me.columnsMoney_Tipo.MaxLength = 1
            Me.columnsMoney_CveClte.MaxLength = 8
            Me.columnsMoney_UserName.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewtStrucFactRow() As tStrucFactRow
            Return CType(Me.NewRow,tStrucFactRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tStrucFactRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tStrucFactRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tStrucFactRowChanged(Me, New tStrucFactRowChangeEvent(CType(e.Row,tStrucFactRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tStrucFactRowChanging(Me, New tStrucFactRowChangeEvent(CType(e.Row,tStrucFactRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tStrucFactRowDeleted(Me, New tStrucFactRowChangeEvent(CType(e.Row,tStrucFactRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tStrucFactRowDeleting(Me, New tStrucFactRowChangeEvent(CType(e.Row,tStrucFactRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovetStrucFactRow(ByVal row As tStrucFactRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
