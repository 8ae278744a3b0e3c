Option Strict Off
Option Explicit On

Partial Public Class iMoneyDataSet
    Inherits Global.System.Data.DataSet

    Private Sub InitClass()
        Me.DataSetName = "iMoneyDataSet"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletCiudad = New tCiudadDataTable()
        MyBase.Tables.Add(Me.tabletCiudad)
        Me.tabletCliente = New tClienteDataTable()
        MyBase.Tables.Add(Me.tabletCliente)
        Me.tabletDivisas = New tDivisasDataTable()
        MyBase.Tables.Add(Me.tabletDivisas)
        Me.tabletDomicilios = New tDomiciliosDataTable()
        MyBase.Tables.Add(Me.tabletDomicilios)
        Me.tabletDotsRets = New tDotsRetsDataTable()
        MyBase.Tables.Add(Me.tabletDotsRets)
        Me.tabletDummyExist = New tDummyExistDataTable()
        MyBase.Tables.Add(Me.tabletDummyExist)
        Me.tabletEmpenos = New tEmpenosDataTable()
        MyBase.Tables.Add(Me.tabletEmpenos)
        Me.tabletEmpresa = New tEmpresaDataTable()
        MyBase.Tables.Add(Me.tabletEmpresa)
        Me.tabletEmps = New tEmpsDataTable()
        MyBase.Tables.Add(Me.tabletEmps)
        Me.tabletEstados = New tEstadosDataTable()
        MyBase.Tables.Add(Me.tabletEstados)
        Me.tabletGrupos = New tGruposDataTable()
        MyBase.Tables.Add(Me.tabletGrupos)
        Me.tabletIdentificaciones = New tIdentificacionesDataTable()
        MyBase.Tables.Add(Me.tabletIdentificaciones)
        Me.tabletImagenes = New tImagenesDataTable()
        MyBase.Tables.Add(Me.tabletImagenes)
        Me.tabletImgEmpe = New tImgEmpeDataTable()
        MyBase.Tables.Add(Me.tabletImgEmpe)
        Me.tabletInEgCompany = New tInEgCompanyDataTable()
        MyBase.Tables.Add(Me.tabletInEgCompany)
        Me.tabletIngEgrCltes = New tIngEgrCltesDataTable()
        MyBase.Tables.Add(Me.tabletIngEgrCltes)
        Me.tabletMatrizRiesgo = New tMatrizRiesgoDataTable()
        MyBase.Tables.Add(Me.tabletMatrizRiesgo)
        Me.tabletMedReci = New tMedReciDataTable()
        MyBase.Tables.Add(Me.tabletMedReci)
        Me.tabletMensaje = New tMensajeDataTable()
        MyBase.Tables.Add(Me.tabletMensaje)
        Me.tabletMovtos = New tMovtosDataTable()
        MyBase.Tables.Add(Me.tabletMovtos)
        Me.tabletMsgInterno = New tMsgInternoDataTable()
        MyBase.Tables.Add(Me.tabletMsgInterno)
        Me.tabletNivelAlertaOps = New tNivelAlertaOpsDataTable()
        MyBase.Tables.Add(Me.tabletNivelAlertaOps)
        Me.tabletNiveles = New tNivelesDataTable()
        MyBase.Tables.Add(Me.tabletNiveles)
        Me.tabletNivRiesgo = New tNivRiesgoDataTable()
        MyBase.Tables.Add(Me.tabletNivRiesgo)
        Me.tabletNoEnvSQL = New tNoEnvSQLDataTable()
        MyBase.Tables.Add(Me.tabletNoEnvSQL)
        Me.tabletOrdenes = New tOrdenesDataTable()
        MyBase.Tables.Add(Me.tabletOrdenes)
        Me.tabletOrdMovs = New tOrdMovsDataTable()
        MyBase.Tables.Add(Me.tabletOrdMovs)
        Me.tabletPagares = New tPagaresDataTable()
        MyBase.Tables.Add(Me.tabletPagares)
        Me.tabletPagCheqNeg = New tPagCheqNegDataTable()
        MyBase.Tables.Add(Me.tabletPagCheqNeg)
        Me.tabletPagEmpe = New tPagEmpeDataTable()
        MyBase.Tables.Add(Me.tabletPagEmpe)
        Me.tabletPaises = New tPaisesDataTable()
        MyBase.Tables.Add(Me.tabletPaises)
        Me.tabletPartFactura = New tPartFacturaDataTable()
        MyBase.Tables.Add(Me.tabletPartFactura)
        Me.tabletPartidasEmpeno = New tPartidasEmpenoDataTable()
        MyBase.Tables.Add(Me.tabletPartidasEmpeno)
        Me.tabletPersonas = New tPersonasDataTable()
        MyBase.Tables.Add(Me.tabletPersonas)
        Me.tabletPolizas = New tPolizasDataTable()
        MyBase.Tables.Add(Me.tabletPolizas)
        Me.tabletPosicion = New tPosicionDataTable()
        MyBase.Tables.Add(Me.tabletPosicion)
        Me.tabletProces = New tProcesDataTable()
        MyBase.Tables.Add(Me.tabletProces)
        Me.tabletProds = New tProdsDataTable()
        MyBase.Tables.Add(Me.tabletProds)
        Me.tabletRelCltes = New tRelCltesDataTable()
        MyBase.Tables.Add(Me.tabletRelCltes)
        Me.tabletRelCltesPers = New tRelCltesPersDataTable()
        MyBase.Tables.Add(Me.tabletRelCltesPers)
        Me.tabletRelCltesTemp = New tRelCltesTempDataTable()
        MyBase.Tables.Add(Me.tabletRelCltesTemp)
        Me.tabletRelevan = New tRelevanDataTable()
        MyBase.Tables.Add(Me.tabletRelevan)
        Me.tabletRelTipos = New tRelTiposDataTable()
        MyBase.Tables.Add(Me.tabletRelTipos)
        Me.tabletRemates = New tRematesDataTable()
        MyBase.Tables.Add(Me.tabletRemates)
        Me.tabletRemEmpe = New tRemEmpeDataTable()
        MyBase.Tables.Add(Me.tabletRemEmpe)
        Me.tabletSalCltes = New tSalCltesDataTable()
        MyBase.Tables.Add(Me.tabletSalCltes)
        Me.tabletSalCompay = New tSalCompayDataTable()
        MyBase.Tables.Add(Me.tabletSalCompay)
        Me.tabletSector = New tSectorDataTable()
        MyBase.Tables.Add(Me.tabletSector)
        Me.tabletServicios = New tServiciosDataTable()
        MyBase.Tables.Add(Me.tabletServicios)
        Me.tabletSistema = New tSistemaDataTable()
        MyBase.Tables.Add(Me.tabletSistema)
        Me.tabletSocios = New tSociosDataTable()
        MyBase.Tables.Add(Me.tabletSocios)
        Me.tabletStrucFact = New tStrucFactDataTable()
        MyBase.Tables.Add(Me.tabletStrucFact)
        Me.tabletTelefonos = New tTelefonosDataTable()
        MyBase.Tables.Add(Me.tabletTelefonos)
        Me.tabletTempCotiz = New tTempCotizDataTable()
        MyBase.Tables.Add(Me.tabletTempCotiz)
        Me.tabletTempECCompany = New tTempECCompanyDataTable()
        MyBase.Tables.Add(Me.tabletTempECCompany)
        Me.tabletTempExist = New tTempExistDataTable()
        MyBase.Tables.Add(Me.tabletTempExist)
        Me.tabletTempFoto = New tTempFotoDataTable()
        MyBase.Tables.Add(Me.tabletTempFoto)
        Me.tabletTempMonTot = New tTempMonTotDataTable()
        MyBase.Tables.Add(Me.tabletTempMonTot)
        Me.tabletTempMovtos = New tTempMovtosDataTable()
        MyBase.Tables.Add(Me.tabletTempMovtos)
        Me.tabletTempNombresComp = New tTempNombresCompDataTable()
        MyBase.Tables.Add(Me.tabletTempNombresComp)
        Me.tabletTempOrd = New tTempOrdDataTable()
        MyBase.Tables.Add(Me.tabletTempOrd)
        Me.tabletTempPosicion = New tTempPosicionDataTable()
        MyBase.Tables.Add(Me.tabletTempPosicion)
        Me.tabletTempQeQ = New tTempQeQDataTable()
        MyBase.Tables.Add(Me.tabletTempQeQ)
        Me.tabletTempQuantum = New tTempQuantumDataTable()
        MyBase.Tables.Add(Me.tabletTempQuantum)
        Me.tabletTipos = New tTiposDataTable()
        MyBase.Tables.Add(Me.tabletTipos)
        Me.tabletTiposDocto = New tTiposDoctoDataTable()
        MyBase.Tables.Add(Me.tabletTiposDocto)
        Me.tabletTiposId = New tTiposIdDataTable()
        MyBase.Tables.Add(Me.tabletTiposId)
        Me.tabletTmpECClte = New tTmpECClteDataTable()
        MyBase.Tables.Add(Me.tabletTmpECClte)
        Me.tabletUnidades = New tUnidadesDataTable()
        MyBase.Tables.Add(Me.tabletUnidades)
        Me.tabletUsrDetecBloq = New tUsrDetecBloqDataTable()
        MyBase.Tables.Add(Me.tabletUsrDetecBloq)
        Me.tablep39 = New p39DataTable()
        MyBase.Tables.Add(Me.tablep39)
        Me.tableP42 = New P42DataTable()
        MyBase.Tables.Add(Me.tableP42)
        Me.tableP42_1 = New P42_1DataTable()
        MyBase.Tables.Add(Me.tableP42_1)
        Me.tableP42_2 = New P42_2DataTable()
        MyBase.Tables.Add(Me.tableP42_2)
        Me.tableP43 = New P43DataTable()
        MyBase.Tables.Add(Me.tableP43)
        Me.tableP43_1 = New P43_1DataTable()
        MyBase.Tables.Add(Me.tableP43_1)
        Me.tableP43_2 = New P43_2DataTable()
        MyBase.Tables.Add(Me.tableP43_2)
        Me.tableP46 = New P46DataTable()
        MyBase.Tables.Add(Me.tableP46)
        Me.tablep44 = New p44DataTable()
        MyBase.Tables.Add(Me.tablep44)
        Me.tablep45 = New p45DataTable()
        MyBase.Tables.Add(Me.tablep45)
        Me.tableRazonS = New RazonSDataTable()
        MyBase.Tables.Add(Me.tableRazonS)
        Me.tablep32 = New p32DataTable()
        MyBase.Tables.Add(Me.tablep32)
        Me.tablep33 = New p33DataTable()
        MyBase.Tables.Add(Me.tablep33)
        Me.tablep34 = New p34DataTable()
        MyBase.Tables.Add(Me.tablep34)
        Me.tablep35 = New p35DataTable()
        MyBase.Tables.Add(Me.tablep35)
        Me.tablep36 = New p36DataTable()
        MyBase.Tables.Add(Me.tablep36)
        Me.tablep38 = New p38DataTable()
        MyBase.Tables.Add(Me.tablep38)
        Me.tablep39_1 = New p39_1DataTable()
        MyBase.Tables.Add(Me.tablep39_1)
        Me.tableP46_1 = New P46_1DataTable()
        MyBase.Tables.Add(Me.tableP46_1)
        Me.tablep37 = New p37DataTable()
        MyBase.Tables.Add(Me.tablep37)
        Me.tablep22 = New p22DataTable()
        MyBase.Tables.Add(Me.tablep22)
        Me.tablep22_1 = New p22_1DataTable()
        MyBase.Tables.Add(Me.tablep22_1)
        Me.tablep8 = New p8DataTable()
        MyBase.Tables.Add(Me.tablep8)
        Me.tablep9 = New p9DataTable()
        MyBase.Tables.Add(Me.tablep9)
        Me.tablep10 = New p10DataTable()
        MyBase.Tables.Add(Me.tablep10)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public ReadOnly Property tEstados() As tEstadosDataTable
        Get
            Return Me.tabletEstados
        End Get
    End Property

    Public ReadOnly Property tGrupos() As tGruposDataTable
        Get
            Return Me.tabletGrupos
        End Get
    End Property

    Public ReadOnly Property tIdentificaciones() As tIdentificacionesDataTable
        Get
            Return Me.tabletIdentificaciones
        End Get
    End Property

    Public ReadOnly Property tImagenes() As tImagenesDataTable
        Get
            Return Me.tabletImagenes
        End Get
    End Property

    Public ReadOnly Property tImgEmpe() As tImgEmpeDataTable
        Get
            Return Me.tabletImgEmpe
        End Get
    End Property

    Public ReadOnly Property tInEgCompany() As tInEgCompanyDataTable
        Get
            Return Me.tabletInEgCompany
        End Get
    End Property

    Public ReadOnly Property tIngEgrCltes() As tIngEgrCltesDataTable
        Get
            Return Me.tabletIngEgrCltes
        End Get
    End Property

    Public ReadOnly Property tMatrizRiesgo() As tMatrizRiesgoDataTable
        Get
            Return Me.tabletMatrizRiesgo
        End Get
    End Property

    Public ReadOnly Property tMedReci() As tMedReciDataTable
        Get
            Return Me.tabletMedReci
        End Get
    End Property

    Public ReadOnly Property tMensaje() As tMensajeDataTable
        Get
            Return Me.tabletMensaje
        End Get
    End Property

    Public ReadOnly Property tMovtos() As tMovtosDataTable
        Get
            Return Me.tabletMovtos
        End Get
    End Property

    Public ReadOnly Property tMsgInterno() As tMsgInternoDataTable
        Get
            Return Me.tabletMsgInterno
        End Get
    End Property

    Public ReadOnly Property tNivelAlertaOps() As tNivelAlertaOpsDataTable
        Get
            Return Me.tabletNivelAlertaOps
        End Get
    End Property

    Public ReadOnly Property tNiveles() As tNivelesDataTable
        Get
            Return Me.tabletNiveles
        End Get
    End Property

    Public ReadOnly Property tNivRiesgo() As tNivRiesgoDataTable
        Get
            Return Me.tabletNivRiesgo
        End Get
    End Property

    Public ReadOnly Property tNoEnvSQL() As tNoEnvSQLDataTable
        Get
            Return Me.tabletNoEnvSQL
        End Get
    End Property

    Public ReadOnly Property tOrdenes() As tOrdenesDataTable
        Get
            Return Me.tabletOrdenes
        End Get
    End Property

    Public ReadOnly Property tOrdMovs() As tOrdMovsDataTable
        Get
            Return Me.tabletOrdMovs
        End Get
    End Property

    Public ReadOnly Property tPagares() As tPagaresDataTable
        Get
            Return Me.tabletPagares
        End Get
    End Property

    Public ReadOnly Property tPagCheqNeg() As tPagCheqNegDataTable
        Get
            Return Me.tabletPagCheqNeg
        End Get
    End Property

    Public ReadOnly Property tPagEmpe() As tPagEmpeDataTable
        Get
            Return Me.tabletPagEmpe
        End Get
    End Property

    Public ReadOnly Property tPaises() As tPaisesDataTable
        Get
            Return Me.tabletPaises
        End Get
    End Property

    Public ReadOnly Property tPartFactura() As tPartFacturaDataTable
        Get
            Return Me.tabletPartFactura
        End Get
    End Property

    Public ReadOnly Property tPartidasEmpeno() As tPartidasEmpenoDataTable
        Get
            Return Me.tabletPartidasEmpeno
        End Get
    End Property

    Public ReadOnly Property tPersonas() As tPersonasDataTable
        Get
            Return Me.tabletPersonas
        End Get
    End Property

    Public ReadOnly Property tPolizas() As tPolizasDataTable
        Get
            Return Me.tabletPolizas
        End Get
    End Property

    Public ReadOnly Property tPosicion() As tPosicionDataTable
        Get
            Return Me.tabletPosicion
        End Get
    End Property

    Public ReadOnly Property tProces() As tProcesDataTable
        Get
            Return Me.tabletProces
        End Get
    End Property

    Public ReadOnly Property tProds() As tProdsDataTable
        Get
            Return Me.tabletProds
        End Get
    End Property

    Public ReadOnly Property tRelCltes() As tRelCltesDataTable
        Get
            Return Me.tabletRelCltes
        End Get
    End Property

    Public ReadOnly Property tRelCltesPers() As tRelCltesPersDataTable
        Get
            Return Me.tabletRelCltesPers
        End Get
    End Property

    Public ReadOnly Property tRelCltesTemp() As tRelCltesTempDataTable
        Get
            Return Me.tabletRelCltesTemp
        End Get
    End Property

    Public ReadOnly Property tRelevan() As tRelevanDataTable
        Get
            Return Me.tabletRelevan
        End Get
    End Property

    Public ReadOnly Property tRelTipos() As tRelTiposDataTable
        Get
            Return Me.tabletRelTipos
        End Get
    End Property

    Public ReadOnly Property tRemates() As tRematesDataTable
        Get
            Return Me.tabletRemates
        End Get
    End Property

    Public ReadOnly Property tRemEmpe() As tRemEmpeDataTable
        Get
            Return Me.tabletRemEmpe
        End Get
    End Property

    Public ReadOnly Property tSalCltes() As tSalCltesDataTable
        Get
            Return Me.tabletSalCltes
        End Get
    End Property

    Public ReadOnly Property tSalCompay() As tSalCompayDataTable
        Get
            Return Me.tabletSalCompay
        End Get
    End Property

    Public ReadOnly Property tSector() As tSectorDataTable
        Get
            Return Me.tabletSector
        End Get
    End Property

    Public ReadOnly Property tServicios() As tServiciosDataTable
        Get
            Return Me.tabletServicios
        End Get
    End Property

    Public ReadOnly Property tSistema() As tSistemaDataTable
        Get
            Return Me.tabletSistema
        End Get
    End Property

    Public ReadOnly Property tSocios() As tSociosDataTable
        Get
            Return Me.tabletSocios
        End Get
    End Property

    Public ReadOnly Property tStrucFact() As tStrucFactDataTable
        Get
            Return Me.tabletStrucFact
        End Get
    End Property

    Public ReadOnly Property tTelefonos() As tTelefonosDataTable
        Get
            Return Me.tabletTelefonos
        End Get
    End Property

    Public ReadOnly Property tTempCotiz() As tTempCotizDataTable
        Get
            Return Me.tabletTempCotiz
        End Get
    End Property

    Public ReadOnly Property tTempECCompany() As tTempECCompanyDataTable
        Get
            Return Me.tabletTempECCompany
        End Get
    End Property

    Public ReadOnly Property tTempExist() As tTempExistDataTable
        Get
            Return Me.tabletTempExist
        End Get
    End Property

    Public ReadOnly Property tTempFoto() As tTempFotoDataTable
        Get
            Return Me.tabletTempFoto
        End Get
    End Property

    Public ReadOnly Property tTempMonTot() As tTempMonTotDataTable
        Get
            Return Me.tabletTempMonTot
        End Get
    End Property

    Public ReadOnly Property tTempMovtos() As tTempMovtosDataTable
        Get
            Return Me.tabletTempMovtos
        End Get
    End Property

    Public ReadOnly Property tTempNombresComp() As tTempNombresCompDataTable
        Get
            Return Me.tabletTempNombresComp
        End Get
    End Property

    Public ReadOnly Property tTempOrd() As tTempOrdDataTable
        Get
            Return Me.tabletTempOrd
        End Get
    End Property

    Public ReadOnly Property tTempPosicion() As tTempPosicionDataTable
        Get
            Return Me.tabletTempPosicion
        End Get
    End Property

    Public ReadOnly Property tTempQeQ() As tTempQeQDataTable
        Get
            Return Me.tabletTempQeQ
        End Get
    End Property

    Public ReadOnly Property tTempQuantum() As tTempQuantumDataTable
        Get
            Return Me.tabletTempQuantum
        End Get
    End Property

    Public ReadOnly Property tTipos() As tTiposDataTable
        Get
            Return Me.tabletTipos
        End Get
    End Property

    Public ReadOnly Property tTiposDocto() As tTiposDoctoDataTable
        Get
            Return Me.tabletTiposDocto
        End Get
    End Property

    Public ReadOnly Property tTiposId() As tTiposIdDataTable
        Get
            Return Me.tabletTiposId
        End Get
    End Property

    Public ReadOnly Property tTmpECClte() As tTmpECClteDataTable
        Get
            Return Me.tabletTmpECClte
        End Get
    End Property

    Public ReadOnly Property tUnidades() As tUnidadesDataTable
        Get
            Return Me.tabletUnidades
        End Get
    End Property

    Public ReadOnly Property tUsrDetecBloq() As tUsrDetecBloqDataTable
        Get
            Return Me.tabletUsrDetecBloq
        End Get
    End Property

    Public ReadOnly Property p39() As p39DataTable
        Get
            Return Me.tablep39
        End Get
    End Property

    Public ReadOnly Property P42() As P42DataTable
        Get
            Return Me.tableP42
        End Get
    End Property

    Public Delegate Sub tStrucFactRowChangeEventHandler(ByVal sender As Object, ByVal e As tStrucFactRowChangeEvent)
End Class
