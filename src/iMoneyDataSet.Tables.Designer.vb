Option Strict Off
Option Explicit On

Partial Public Class iMoneyDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class tCiudadDataTable
        Inherits Global.System.Data.TypedTableBase(Of tCiudadRow)

        Private columnClaveCiudad As Global.System.Data.DataColumn

        Private columnAltoRiesgo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tCiudad"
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

        Public ReadOnly Property AltoRiesgoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltoRiesgo
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnClaveCiudad = MyBase.Columns("ClaveCiudad")
            Me.columnAltoRiesgo = MyBase.Columns("AltoRiesgo")
        End Sub

        Private Sub InitClass()
            Me.columnClaveCiudad = New Global.System.Data.DataColumn("ClaveCiudad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveCiudad)
            Me.columnAltoRiesgo = New Global.System.Data.DataColumn("AltoRiesgo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltoRiesgo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnClaveCiudad}, true))
            Me.columnClaveCiudad.AllowDBNull = false
            Me.columnClaveCiudad.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tCiudadRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tCiudadRow)
        End Function
    End Class

    Partial Public Class tCiudadRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletCiudad = CType(Me.Table,tCiudadDataTable)
        End Sub
    End Class

    Partial Public Class tClienteDataTable
        Inherits Global.System.Data.TypedTableBase(Of tClienteRow)

        Private columnNumEmp As Global.System.Data.DataColumn

        Private columnClaveCliente As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnClaveSector As Global.System.Data.DataColumn

        Private columnDomicilio As Global.System.Data.DataColumn

        Private columnColonia As Global.System.Data.DataColumn

        Private columnClaveCiudad As Global.System.Data.DataColumn

        Private columnTel As Global.System.Data.DataColumn

        Private columnFax As Global.System.Data.DataColumn

        Private columnRFC As Global.System.Data.DataColumn

        Private columnCP As Global.System.Data.DataColumn

        Private columnEMail As Global.System.Data.DataColumn

        Private columnMesUltCierre As Global.System.Data.DataColumn

        Private columnYearUltCierre As Global.System.Data.DataColumn

        Private columnIncEnEdoCta As Global.System.Data.DataColumn

        Private columnIdent As Global.System.Data.DataColumn

        Private columnFecUltAct As Global.System.Data.DataColumn

        Private columnFecAntInuI1 As Global.System.Data.DataColumn

        Private columnFecUltInuI1 As Global.System.Data.DataColumn

        Private columnExtranjero As Global.System.Data.DataColumn

        Private columnPersonaMoral As Global.System.Data.DataColumn

        Private columnApellidoPaterno As Global.System.Data.DataColumn

        Private columnApellidoMaterno As Global.System.Data.DataColumn

        Private columnCURP As Global.System.Data.DataColumn

        Private columnFecNac As Global.System.Data.DataColumn

        Private columnNombreComer As Global.System.Data.DataColumn

        Private columnNumeroDivisa As Global.System.Data.DataColumn

        Private columnClaveGrupo As Global.System.Data.DataColumn

        Private columnClaveId As Global.System.Data.DataColumn

        Private columnGblPersonId As Global.System.Data.DataColumn

        Private columnClavePais As Global.System.Data.DataColumn

        Private columnClaveNacion As Global.System.Data.DataColumn

        Private columnTipoCliente As Global.System.Data.DataColumn

        Private columnClaveRiesgo As Global.System.Data.DataColumn

        Private columnNombAdmon As Global.System.Data.DataColumn

        Private columnApPatAdmon As Global.System.Data.DataColumn

        Private columnApMatAdmon As Global.System.Data.DataColumn

        Private columnFechaAlta As Global.System.Data.DataColumn

        Private columnFIEL As Global.System.Data.DataColumn

        Private columnObservaciones As Global.System.Data.DataColumn

        Private columnGenero As Global.System.Data.DataColumn

        Private columnCveEdoNac As Global.System.Data.DataColumn

        Private columnNumExt As Global.System.Data.DataColumn

        Private columnNumInt As Global.System.Data.DataColumn

        Private columnMunicipio As Global.System.Data.DataColumn

        Private columnClaveORegistro As Global.System.Data.DataColumn

        Private columnIdPersonaAdmon As Global.System.Data.DataColumn

        Private columnFideicomiso As Global.System.Data.DataColumn

        Private columnFecVencId As Global.System.Data.DataColumn

        Private columnFecActExp As Global.System.Data.DataColumn

        Private columnObjetoSocial As Global.System.Data.DataColumn

        Private columnCapitalSocial As Global.System.Data.DataColumn

        Private columnEliminado As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tCliente"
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

        Public ReadOnly Property NumEmpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumEmp
            End Get
        End Property

        Public ReadOnly Property ClaveClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveCliente
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property ClaveSectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveSector
            End Get
        End Property

        Public ReadOnly Property DomicilioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomicilio
            End Get
        End Property

        Public ReadOnly Property ColoniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColonia
            End Get
        End Property

        Public ReadOnly Property ClaveCiudadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveCiudad
            End Get
        End Property

        Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property

        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property

        Public ReadOnly Property RFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFC
            End Get
        End Property

        Public ReadOnly Property CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP
            End Get
        End Property

        Public ReadOnly Property EMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail
            End Get
        End Property

        Public ReadOnly Property MesUltCierreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesUltCierre
            End Get
        End Property

        Public ReadOnly Property YearUltCierreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYearUltCierre
            End Get
        End Property

        Public ReadOnly Property IncEnEdoCtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncEnEdoCta
            End Get
        End Property

        Public ReadOnly Property IdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdent
            End Get
        End Property

        Public ReadOnly Property FecUltActColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecUltAct
            End Get
        End Property

        Public ReadOnly Property FecAntInuI1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecAntInuI1
            End Get
        End Property

        Public ReadOnly Property FecUltInuI1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecUltInuI1
            End Get
        End Property

        Public ReadOnly Property ExtranjeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtranjero
            End Get
        End Property

        Public ReadOnly Property PersonaMoralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonaMoral
            End Get
        End Property

        Public ReadOnly Property ApellidoPaternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApellidoPaterno
            End Get
        End Property

        Public ReadOnly Property ApellidoMaternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApellidoMaterno
            End Get
        End Property

        Public ReadOnly Property CURPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURP
            End Get
        End Property

        Public ReadOnly Property FecNacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecNac
            End Get
        End Property

        Public ReadOnly Property NombreComerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreComer
            End Get
        End Property

        Public ReadOnly Property NumeroDivisaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroDivisa
            End Get
        End Property

        Public ReadOnly Property ClaveGrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveGrupo
            End Get
        End Property

        Public ReadOnly Property ClaveIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveId
            End Get
        End Property

        Public ReadOnly Property GblPersonIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGblPersonId
            End Get
        End Property

        Public ReadOnly Property ClavePaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClavePais
            End Get
        End Property

        Public ReadOnly Property ClaveNacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveNacion
            End Get
        End Property

        Public ReadOnly Property TipoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCliente
            End Get
        End Property

        Public ReadOnly Property ClaveRiesgoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveRiesgo
            End Get
        End Property

        Public ReadOnly Property NombAdmonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombAdmon
            End Get
        End Property

        Public ReadOnly Property ApPatAdmonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApPatAdmon
            End Get
        End Property

        Public ReadOnly Property ApMatAdmonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApMatAdmon
            End Get
        End Property

        Public ReadOnly Property FechaAltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaAlta
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnNumEmp = MyBase.Columns("NumEmp")
            Me.columnClaveCliente = MyBase.Columns("ClaveCliente")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnClaveSector = MyBase.Columns("ClaveSector")
            Me.columnDomicilio = MyBase.Columns("Domicilio")
            Me.columnColonia = MyBase.Columns("Colonia")
            Me.columnClaveCiudad = MyBase.Columns("ClaveCiudad")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnRFC = MyBase.Columns("RFC")
            Me.columnCP = MyBase.Columns("CP")
            Me.columnEMail = MyBase.Columns("EMail")
            Me.columnMesUltCierre = MyBase.Columns("MesUltCierre")
            Me.columnYearUltCierre = MyBase.Columns("YearUltCierre")
            Me.columnIncEnEdoCta = MyBase.Columns("IncEnEdoCta")
            Me.columnIdent = MyBase.Columns("Ident")
            Me.columnFecUltAct = MyBase.Columns("FecUltAct")
            Me.columnFecAntInuI1 = MyBase.Columns("FecAntInuI1")
            Me.columnFecUltInuI1 = MyBase.Columns("FecUltInuI1")
            Me.columnExtranjero = MyBase.Columns("Extranjero")
            Me.columnPersonaMoral = MyBase.Columns("PersonaMoral")
            Me.columnApellidoPaterno = MyBase.Columns("ApellidoPaterno")
            Me.columnApellidoMaterno = MyBase.Columns("ApellidoMaterno")
            Me.columnCURP = MyBase.Columns("CURP")
            Me.columnFecNac = MyBase.Columns("FecNac")
            Me.columnNombreComer = MyBase.Columns("NombreComer")
            Me.columnNumeroDivisa = MyBase.Columns("NumeroDivisa")
            Me.columnClaveGrupo = MyBase.Columns("ClaveGrupo")
            Me.columnClaveId = MyBase.Columns("ClaveId")
            Me.columnGblPersonId = MyBase.Columns("GblPersonId")
            Me.columnClavePais = MyBase.Columns("ClavePais")
            Me.columnClaveNacion = MyBase.Columns("ClaveNacion")
            Me.columnTipoCliente = MyBase.Columns("TipoCliente")
            Me.columnClaveRiesgo = MyBase.Columns("ClaveRiesgo")
            Me.columnNombAdmon = MyBase.Columns("NombAdmon")
            Me.columnApPatAdmon = MyBase.Columns("ApPatAdmon")
            Me.columnApMatAdmon = MyBase.Columns("ApMatAdmon")
            Me.columnFechaAlta = MyBase.Columns("FechaAlta")
            Me.columnFIEL = MyBase.Columns("FIEL")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnGenero = MyBase.Columns("Genero")
            Me.columnCveEdoNac = MyBase.Columns("CveEdoNac")
            Me.columnNumExt = MyBase.Columns("NumExt")
            Me.columnNumInt = MyBase.Columns("NumInt")
            Me.columnMunicipio = MyBase.Columns("Municipio")
            Me.columnClaveORegistro = MyBase.Columns("ClaveORegistro")
            Me.columnIdPersonaAdmon = MyBase.Columns("IdPersonaAdmon")
            Me.columnFideicomiso = MyBase.Columns("Fideicomiso")
            Me.columnFecVencId = MyBase.Columns("FecVencId")
            Me.columnFecActExp = MyBase.Columns("FecActExp")
            Me.columnObjetoSocial = MyBase.Columns("ObjetoSocial")
            Me.columnCapitalSocial = MyBase.Columns("CapitalSocial")
            Me.columnEliminado = MyBase.Columns("Eliminado")
        End Sub

        Private Sub InitClass()
            Me.columnNumEmp = New Global.System.Data.DataColumn("NumEmp", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumEmp)
            Me.columnClaveCliente = New Global.System.Data.DataColumn("ClaveCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveCliente)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnClaveSector = New Global.System.Data.DataColumn("ClaveSector", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveSector)
            Me.columnDomicilio = New Global.System.Data.DataColumn("Domicilio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomicilio)
            Me.columnColonia = New Global.System.Data.DataColumn("Colonia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColonia)
            Me.columnClaveCiudad = New Global.System.Data.DataColumn("ClaveCiudad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveCiudad)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnRFC = New Global.System.Data.DataColumn("RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFC)
            Me.columnCP = New Global.System.Data.DataColumn("CP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP)
            Me.columnEMail = New Global.System.Data.DataColumn("EMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail)
            Me.columnMesUltCierre = New Global.System.Data.DataColumn("MesUltCierre", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesUltCierre)
            Me.columnYearUltCierre = New Global.System.Data.DataColumn("YearUltCierre", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYearUltCierre)
            Me.columnIncEnEdoCta = New Global.System.Data.DataColumn("IncEnEdoCta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncEnEdoCta)
            Me.columnIdent = New Global.System.Data.DataColumn("Ident", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdent)
            Me.columnFecUltAct = New Global.System.Data.DataColumn("FecUltAct", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecUltAct)
            Me.columnFecAntInuI1 = New Global.System.Data.DataColumn("FecAntInuI1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecAntInuI1)
            Me.columnFecUltInuI1 = New Global.System.Data.DataColumn("FecUltInuI1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecUltInuI1)
            Me.columnExtranjero = New Global.System.Data.DataColumn("Extranjero", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtranjero)
            Me.columnPersonaMoral = New Global.System.Data.DataColumn("PersonaMoral", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonaMoral)
            Me.columnApellidoPaterno = New Global.System.Data.DataColumn("ApellidoPaterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellidoPaterno)
            Me.columnApellidoMaterno = New Global.System.Data.DataColumn("ApellidoMaterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellidoMaterno)
            Me.columnCURP = New Global.System.Data.DataColumn("CURP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURP)
            Me.columnFecNac = New Global.System.Data.DataColumn("FecNac", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecNac)
            Me.columnNombreComer = New Global.System.Data.DataColumn("NombreComer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreComer)
            Me.columnNumeroDivisa = New Global.System.Data.DataColumn("NumeroDivisa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDivisa)
            Me.columnClaveGrupo = New Global.System.Data.DataColumn("ClaveGrupo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveGrupo)
            Me.columnClaveId = New Global.System.Data.DataColumn("ClaveId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveId)
            Me.columnGblPersonId = New Global.System.Data.DataColumn("GblPersonId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGblPersonId)
            Me.columnClavePais = New Global.System.Data.DataColumn("ClavePais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClavePais)
            Me.columnClaveNacion = New Global.System.Data.DataColumn("ClaveNacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveNacion)
            Me.columnTipoCliente = New Global.System.Data.DataColumn("TipoCliente", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCliente)
            Me.columnClaveRiesgo = New Global.System.Data.DataColumn("ClaveRiesgo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveRiesgo)
            Me.columnNombAdmon = New Global.System.Data.DataColumn("NombAdmon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombAdmon)
            Me.columnApPatAdmon = New Global.System.Data.DataColumn("ApPatAdmon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApPatAdmon)
            Me.columnApMatAdmon = New Global.System.Data.DataColumn("ApMatAdmon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApMatAdmon)
            Me.columnFechaAlta = New Global.System.Data.DataColumn("FechaAlta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaAlta)
            Me.columnFIEL = New Global.System.Data.DataColumn("FIEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIEL)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnGenero = New Global.System.Data.DataColumn("Genero", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenero)
            Me.columnCveEdoNac = New Global.System.Data.DataColumn("CveEdoNac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCveEdoNac)
            Me.columnNumExt = New Global.System.Data.DataColumn("NumExt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumExt)
            Me.columnNumInt = New Global.System.Data.DataColumn("NumInt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumInt)
            Me.columnMunicipio = New Global.System.Data.DataColumn("Municipio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunicipio)
            Me.columnClaveORegistro = New Global.System.Data.DataColumn("ClaveORegistro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveORegistro)
            Me.columnIdPersonaAdmon = New Global.System.Data.DataColumn("IdPersonaAdmon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPersonaAdmon)
            Me.columnFideicomiso = New Global.System.Data.DataColumn("Fideicomiso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFideicomiso)
            Me.columnFecVencId = New Global.System.Data.DataColumn("FecVencId", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecVencId)
            Me.columnFecActExp = New Global.System.Data.DataColumn("FecActExp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecActExp)
            Me.columnObjetoSocial = New Global.System.Data.DataColumn("ObjetoSocial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjetoSocial)
            Me.columnCapitalSocial = New Global.System.Data.DataColumn("CapitalSocial", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapitalSocial)
            Me.columnEliminado = New Global.System.Data.DataColumn("Eliminado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEliminado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumEmp, Me.columnClaveCliente}, true))
            Me.columnNumEmp.AllowDBNull = false
            Me.columnClaveCliente.AllowDBNull = false
            Me.columnNombre.AllowDBNull = false
            Me.columnClaveSector.AllowDBNull = false
            Me.columnIncEnEdoCta.AllowDBNull = false
            Me.columnExtranjero.AllowDBNull = false
            Me.columnPersonaMoral.AllowDBNull = false
            Me.columnFideicomiso.AllowDBNull = false
            Me.columnEliminado.AllowDBNull = false
            Me.columnObjetoSocial.MaxLength = 536870910
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tClienteRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tClienteRow)
        End Function
    End Class

    Partial Public Class tDivisasDataTable
        Inherits Global.System.Data.TypedTableBase(Of tDivisasRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tDivisas"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tDivisasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tDivisasRow)
        End Function
    End Class

    Partial Public Class tDivisasRow
        Inherits Global.System.Data.DataRow

        Private tabletDivisas As tDivisasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletDivisas = CType(Me.Table,tDivisasDataTable)
        End Sub
    End Class

    Partial Public Class tDomiciliosDataTable
        Inherits Global.System.Data.TypedTableBase(Of tDomiciliosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tDomicilios"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tDomiciliosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tDomiciliosRow)
        End Function
    End Class

    Partial Public Class tDomiciliosRow
        Inherits Global.System.Data.DataRow

        Private tabletDomicilios As tDomiciliosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletDomicilios = CType(Me.Table,tDomiciliosDataTable)
        End Sub
    End Class

    Partial Public Class tDotsRetsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tDotsRetsRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tDotsRets"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tDotsRetsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tDotsRetsRow)
        End Function
    End Class

    Partial Public Class tDotsRetsRow
        Inherits Global.System.Data.DataRow

        Private tabletDotsRets As tDotsRetsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletDotsRets = CType(Me.Table,tDotsRetsDataTable)
        End Sub
    End Class

    Partial Public Class tDummyExistDataTable
        Inherits Global.System.Data.TypedTableBase(Of tDummyExistRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tDummyExist"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tDummyExistRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tDummyExistRow)
        End Function
    End Class

    Partial Public Class tDummyExistRow
        Inherits Global.System.Data.DataRow

        Private tabletDummyExist As tDummyExistDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletDummyExist = CType(Me.Table,tDummyExistDataTable)
        End Sub
    End Class

    Partial Public Class tEmpenosDataTable
        Inherits Global.System.Data.TypedTableBase(Of tEmpenosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tEmpenos"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tEmpenosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tEmpenosRow)
        End Function
    End Class

    Partial Public Class tEmpenosRow
        Inherits Global.System.Data.DataRow

        Private tabletEmpenos As tEmpenosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletEmpenos = CType(Me.Table,tEmpenosDataTable)
        End Sub
    End Class

    Partial Public Class tEmpresaDataTable
        Inherits Global.System.Data.TypedTableBase(Of tEmpresaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tEmpresa"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tEmpresaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tEmpresaRow)
        End Function
    End Class

    Partial Public Class tEmpresaRow
        Inherits Global.System.Data.DataRow

        Private tabletEmpresa As tEmpresaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletEmpresa = CType(Me.Table,tEmpresaDataTable)
        End Sub
    End Class

    Partial Public Class tEmpsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tEmpsRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tEmps"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tEmpsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tEmpsRow)
        End Function
    End Class

    Partial Public Class tEmpsRow
        Inherits Global.System.Data.DataRow

        Private tabletEmps As tEmpsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletEmps = CType(Me.Table,tEmpsDataTable)
        End Sub
    End Class

    Partial Public Class tEstadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of tEstadosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tEstados"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tEstadosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tEstadosRow)
        End Function
    End Class

    Partial Public Class tEstadosRow
        Inherits Global.System.Data.DataRow

        Private tabletEstados As tEstadosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletEstados = CType(Me.Table,tEstadosDataTable)
        End Sub
    End Class

    Partial Public Class tGruposDataTable
        Inherits Global.System.Data.TypedTableBase(Of tGruposRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tGrupos"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tGruposRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tGruposRow)
        End Function
    End Class

    Partial Public Class tGruposRow
        Inherits Global.System.Data.DataRow

        Private tabletGrupos As tGruposDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletGrupos = CType(Me.Table,tGruposDataTable)
        End Sub
    End Class

    Partial Public Class tIdentificacionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tIdentificacionesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tIdentificaciones"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tIdentificacionesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tIdentificacionesRow)
        End Function
    End Class

    Partial Public Class tIdentificacionesRow
        Inherits Global.System.Data.DataRow

        Private tabletIdentificaciones As tIdentificacionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletIdentificaciones = CType(Me.Table,tIdentificacionesDataTable)
        End Sub
    End Class

    Partial Public Class tImagenesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tImagenesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tImagenes"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tImagenesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tImagenesRow)
        End Function
    End Class

    Partial Public Class tImagenesRow
        Inherits Global.System.Data.DataRow

        Private tabletImagenes As tImagenesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletImagenes = CType(Me.Table,tImagenesDataTable)
        End Sub
    End Class

    Partial Public Class tImgEmpeDataTable
        Inherits Global.System.Data.TypedTableBase(Of tImgEmpeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tImgEmpe"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tImgEmpeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tImgEmpeRow)
        End Function
    End Class

    Partial Public Class tImgEmpeRow
        Inherits Global.System.Data.DataRow

        Private tabletImgEmpe As tImgEmpeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletImgEmpe = CType(Me.Table,tImgEmpeDataTable)
        End Sub
    End Class

    Partial Public Class tInEgCompanyDataTable
        Inherits Global.System.Data.TypedTableBase(Of tInEgCompanyRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tInEgCompany"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tInEgCompanyRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tInEgCompanyRow)
        End Function
    End Class

    Partial Public Class tInEgCompanyRow
        Inherits Global.System.Data.DataRow

        Private tabletInEgCompany As tInEgCompanyDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletInEgCompany = CType(Me.Table,tInEgCompanyDataTable)
        End Sub
    End Class

    Partial Public Class tIngEgrCltesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tIngEgrCltesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tIngEgrCltes"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tIngEgrCltesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tIngEgrCltesRow)
        End Function
    End Class

    Partial Public Class tIngEgrCltesRow
        Inherits Global.System.Data.DataRow

        Private tabletIngEgrCltes As tIngEgrCltesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletIngEgrCltes = CType(Me.Table,tIngEgrCltesDataTable)
        End Sub
    End Class

    Partial Public Class tMatrizRiesgoDataTable
        Inherits Global.System.Data.TypedTableBase(Of tMatrizRiesgoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tMatrizRiesgo"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tMatrizRiesgoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tMatrizRiesgoRow)
        End Function
    End Class

    Partial Public Class tMatrizRiesgoRow
        Inherits Global.System.Data.DataRow

        Private tabletMatrizRiesgo As tMatrizRiesgoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletMatrizRiesgo = CType(Me.Table,tMatrizRiesgoDataTable)
        End Sub
    End Class

    Partial Public Class tMedReciDataTable
        Inherits Global.System.Data.TypedTableBase(Of tMedReciRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tMedReci"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tMedReciRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tMedReciRow)
        End Function
    End Class

    Partial Public Class tMedReciRow
        Inherits Global.System.Data.DataRow

        Private tabletMedReci As tMedReciDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletMedReci = CType(Me.Table,tMedReciDataTable)
        End Sub
    End Class

    Partial Public Class tMensajeDataTable
        Inherits Global.System.Data.TypedTableBase(Of tMensajeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tMensaje"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tMensajeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tMensajeRow)
        End Function
    End Class

    Partial Public Class tMensajeRow
        Inherits Global.System.Data.DataRow

        Private tabletMensaje As tMensajeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletMensaje = CType(Me.Table,tMensajeDataTable)
        End Sub
    End Class

    Partial Public Class tMovtosDataTable
        Inherits Global.System.Data.TypedTableBase(Of tMovtosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tMovtos"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tMovtosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tMovtosRow)
        End Function
    End Class

    Partial Public Class tMovtosRow
        Inherits Global.System.Data.DataRow

        Private tabletMovtos As tMovtosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletMovtos = CType(Me.Table,tMovtosDataTable)
        End Sub
    End Class

    Partial Public Class tMsgInternoDataTable
        Inherits Global.System.Data.TypedTableBase(Of tMsgInternoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tMsgInterno"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tMsgInternoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tMsgInternoRow)
        End Function
    End Class

    Partial Public Class tMsgInternoRow
        Inherits Global.System.Data.DataRow

        Private tabletMsgInterno As tMsgInternoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletMsgInterno = CType(Me.Table,tMsgInternoDataTable)
        End Sub
    End Class

    Partial Public Class tNivelAlertaOpsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tNivelAlertaOpsRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tNivelAlertaOps"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tNivelAlertaOpsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tNivelAlertaOpsRow)
        End Function
    End Class

    Partial Public Class tNivelAlertaOpsRow
        Inherits Global.System.Data.DataRow

        Private tabletNivelAlertaOps As tNivelAlertaOpsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletNivelAlertaOps = CType(Me.Table,tNivelAlertaOpsDataTable)
        End Sub
    End Class

    Partial Public Class tNivelesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tNivelesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tNiveles"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tNivelesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tNivelesRow)
        End Function
    End Class

    Partial Public Class tNivelesRow
        Inherits Global.System.Data.DataRow

        Private tabletNiveles As tNivelesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletNiveles = CType(Me.Table,tNivelesDataTable)
        End Sub
    End Class

    Partial Public Class tNivRiesgoDataTable
        Inherits Global.System.Data.TypedTableBase(Of tNivRiesgoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tNivRiesgo"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tNivRiesgoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tNivRiesgoRow)
        End Function
    End Class

    Partial Public Class tNivRiesgoRow
        Inherits Global.System.Data.DataRow

        Private tabletNivRiesgo As tNivRiesgoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletNivRiesgo = CType(Me.Table,tNivRiesgoDataTable)
        End Sub
    End Class

    Partial Public Class tNoEnvSQLDataTable
        Inherits Global.System.Data.TypedTableBase(Of tNoEnvSQLRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tNoEnvSQL"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tNoEnvSQLRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tNoEnvSQLRow)
        End Function
    End Class

    Partial Public Class tNoEnvSQLRow
        Inherits Global.System.Data.DataRow

        Private tabletNoEnvSQL As tNoEnvSQLDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletNoEnvSQL = CType(Me.Table,tNoEnvSQLDataTable)
        End Sub
    End Class

    Partial Public Class tOrdenesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tOrdenesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tOrdenes"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tOrdenesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tOrdenesRow)
        End Function
    End Class

    Partial Public Class tOrdenesRow
        Inherits Global.System.Data.DataRow

        Private tabletOrdenes As tOrdenesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletOrdenes = CType(Me.Table,tOrdenesDataTable)
        End Sub
    End Class

    Partial Public Class tOrdMovsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tOrdMovsRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tOrdMovs"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tOrdMovsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tOrdMovsRow)
        End Function
    End Class

    Partial Public Class tOrdMovsRow
        Inherits Global.System.Data.DataRow

        Private tabletOrdMovs As tOrdMovsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletOrdMovs = CType(Me.Table,tOrdMovsDataTable)
        End Sub
    End Class

    Partial Public Class tPagaresDataTable
        Inherits Global.System.Data.TypedTableBase(Of tPagaresRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tPagares"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tPagaresRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tPagaresRow)
        End Function
    End Class

    Partial Public Class tPagaresRow
        Inherits Global.System.Data.DataRow

        Private tabletPagares As tPagaresDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletPagares = CType(Me.Table,tPagaresDataTable)
        End Sub
    End Class

    Partial Public Class tPagCheqNegDataTable
        Inherits Global.System.Data.TypedTableBase(Of tPagCheqNegRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tPagCheqNeg"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tPagCheqNegRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tPagCheqNegRow)
        End Function
    End Class

    Partial Public Class tPagCheqNegRow
        Inherits Global.System.Data.DataRow

        Private tabletPagCheqNeg As tPagCheqNegDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletPagCheqNeg = CType(Me.Table,tPagCheqNegDataTable)
        End Sub
    End Class

    Partial Public Class tPagEmpeDataTable
        Inherits Global.System.Data.TypedTableBase(Of tPagEmpeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tPagEmpe"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tPagEmpeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tPagEmpeRow)
        End Function
    End Class

    Partial Public Class tPagEmpeRow
        Inherits Global.System.Data.DataRow

        Private tabletPagEmpe As tPagEmpeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletPagEmpe = CType(Me.Table,tPagEmpeDataTable)
        End Sub
    End Class

    Partial Public Class tPaisesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tPaisesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tPaises"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tPaisesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tPaisesRow)
        End Function
    End Class

    Partial Public Class tPaisesRow
        Inherits Global.System.Data.DataRow

        Private tabletPaises As tPaisesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletPaises = CType(Me.Table,tPaisesDataTable)
        End Sub
    End Class

    Partial Public Class tPartFacturaDataTable
        Inherits Global.System.Data.TypedTableBase(Of tPartFacturaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tPartFactura"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tPartFacturaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tPartFacturaRow)
        End Function
    End Class

    Partial Public Class tPartFacturaRow
        Inherits Global.System.Data.DataRow

        Private tabletPartFactura As tPartFacturaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletPartFactura = CType(Me.Table,tPartFacturaDataTable)
        End Sub
    End Class

    Partial Public Class tPartidasEmpenoDataTable
        Inherits Global.System.Data.TypedTableBase(Of tPartidasEmpenoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tPartidasEmpeno"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tPartidasEmpenoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tPartidasEmpenoRow)
        End Function
    End Class

    Partial Public Class tPartidasEmpenoRow
        Inherits Global.System.Data.DataRow

        Private tabletPartidasEmpeno As tPartidasEmpenoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletPartidasEmpeno = CType(Me.Table,tPartidasEmpenoDataTable)
        End Sub
    End Class

    Partial Public Class tPersonasDataTable
        Inherits Global.System.Data.TypedTableBase(Of tPersonasRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tPersonas"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tPersonasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tPersonasRow)
        End Function
    End Class

    Partial Public Class tPersonasRow
        Inherits Global.System.Data.DataRow

        Private tabletPersonas As tPersonasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletPersonas = CType(Me.Table,tPersonasDataTable)
        End Sub
    End Class

    Partial Public Class tPolizasDataTable
        Inherits Global.System.Data.TypedTableBase(Of tPolizasRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tPolizas"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tPolizasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tPolizasRow)
        End Function
    End Class

    Partial Public Class tPolizasRow
        Inherits Global.System.Data.DataRow

        Private tabletPolizas As tPolizasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletPolizas = CType(Me.Table,tPolizasDataTable)
        End Sub
    End Class

    Partial Public Class tPosicionDataTable
        Inherits Global.System.Data.TypedTableBase(Of tPosicionRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tPosicion"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tPosicionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tPosicionRow)
        End Function
    End Class

    Partial Public Class tPosicionRow
        Inherits Global.System.Data.DataRow

        Private tabletPosicion As tPosicionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletPosicion = CType(Me.Table,tPosicionDataTable)
        End Sub
    End Class

    Partial Public Class tProcesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tProcesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tProces"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tProcesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tProcesRow)
        End Function
    End Class

    Partial Public Class tProcesRow
        Inherits Global.System.Data.DataRow

        Private tabletProces As tProcesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletProces = CType(Me.Table,tProcesDataTable)
        End Sub
    End Class

    Partial Public Class tProdsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tProdsRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tProds"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tProdsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tProdsRow)
        End Function
    End Class

    Partial Public Class tProdsRow
        Inherits Global.System.Data.DataRow

        Private tabletProds As tProdsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletProds = CType(Me.Table,tProdsDataTable)
        End Sub
    End Class

    Partial Public Class tRelCltesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tRelCltesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tRelCltes"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tRelCltesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tRelCltesRow)
        End Function
    End Class

    Partial Public Class tRelCltesRow
        Inherits Global.System.Data.DataRow

        Private tabletRelCltes As tRelCltesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletRelCltes = CType(Me.Table,tRelCltesDataTable)
        End Sub
    End Class

    Partial Public Class tRelCltesPersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tRelCltesPersRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tRelCltesPers"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tRelCltesPersRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tRelCltesPersRow)
        End Function
    End Class

    Partial Public Class tRelCltesPersRow
        Inherits Global.System.Data.DataRow

        Private tabletRelCltesPers As tRelCltesPersDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletRelCltesPers = CType(Me.Table,tRelCltesPersDataTable)
        End Sub
    End Class

    Partial Public Class tRelCltesTempDataTable
        Inherits Global.System.Data.TypedTableBase(Of tRelCltesTempRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tRelCltesTemp"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tRelCltesTempRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tRelCltesTempRow)
        End Function
    End Class

    Partial Public Class tRelCltesTempRow
        Inherits Global.System.Data.DataRow

        Private tabletRelCltesTemp As tRelCltesTempDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletRelCltesTemp = CType(Me.Table,tRelCltesTempDataTable)
        End Sub
    End Class

    Partial Public Class tRelevanDataTable
        Inherits Global.System.Data.TypedTableBase(Of tRelevanRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tRelevan"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tRelevanRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tRelevanRow)
        End Function
    End Class

    Partial Public Class tRelevanRow
        Inherits Global.System.Data.DataRow

        Private tabletRelevan As tRelevanDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletRelevan = CType(Me.Table,tRelevanDataTable)
        End Sub
    End Class

    Partial Public Class tRelTiposDataTable
        Inherits Global.System.Data.TypedTableBase(Of tRelTiposRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tRelTipos"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tRelTiposRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tRelTiposRow)
        End Function
    End Class

    Partial Public Class tRelTiposRow
        Inherits Global.System.Data.DataRow

        Private tabletRelTipos As tRelTiposDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletRelTipos = CType(Me.Table,tRelTiposDataTable)
        End Sub
    End Class

    Partial Public Class tRematesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tRematesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tRemates"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tRematesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tRematesRow)
        End Function
    End Class

    Partial Public Class tRematesRow
        Inherits Global.System.Data.DataRow

        Private tabletRemates As tRematesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletRemates = CType(Me.Table,tRematesDataTable)
        End Sub
    End Class

    Partial Public Class tRemEmpeDataTable
        Inherits Global.System.Data.TypedTableBase(Of tRemEmpeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tRemEmpe"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tRemEmpeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tRemEmpeRow)
        End Function
    End Class

    Partial Public Class tRemEmpeRow
        Inherits Global.System.Data.DataRow

        Private tabletRemEmpe As tRemEmpeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletRemEmpe = CType(Me.Table,tRemEmpeDataTable)
        End Sub
    End Class

    Partial Public Class tSalCltesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tSalCltesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tSalCltes"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tSalCltesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tSalCltesRow)
        End Function
    End Class

    Partial Public Class tSalCltesRow
        Inherits Global.System.Data.DataRow

        Private tabletSalCltes As tSalCltesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletSalCltes = CType(Me.Table,tSalCltesDataTable)
        End Sub
    End Class

    Partial Public Class tSalCompayDataTable
        Inherits Global.System.Data.TypedTableBase(Of tSalCompayRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tSalCompay"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tSalCompayRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tSalCompayRow)
        End Function
    End Class

    Partial Public Class tSalCompayRow
        Inherits Global.System.Data.DataRow

        Private tabletSalCompay As tSalCompayDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletSalCompay = CType(Me.Table,tSalCompayDataTable)
        End Sub
    End Class

    Partial Public Class tSectorDataTable
        Inherits Global.System.Data.TypedTableBase(Of tSectorRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tSector"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tSectorRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tSectorRow)
        End Function
    End Class

    Partial Public Class tSectorRow
        Inherits Global.System.Data.DataRow

        Private tabletSector As tSectorDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletSector = CType(Me.Table,tSectorDataTable)
        End Sub
    End Class

    Partial Public Class tServiciosDataTable
        Inherits Global.System.Data.TypedTableBase(Of tServiciosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tServicios"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tServiciosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tServiciosRow)
        End Function
    End Class

    Partial Public Class tServiciosRow
        Inherits Global.System.Data.DataRow

        Private tabletServicios As tServiciosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletServicios = CType(Me.Table,tServiciosDataTable)
        End Sub
    End Class

    Partial Public Class tSistemaDataTable
        Inherits Global.System.Data.TypedTableBase(Of tSistemaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tSistema"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tSistemaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tSistemaRow)
        End Function
    End Class

    Partial Public Class tSistemaRow
        Inherits Global.System.Data.DataRow

        Private tabletSistema As tSistemaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletSistema = CType(Me.Table,tSistemaDataTable)
        End Sub
    End Class

    Partial Public Class tSociosDataTable
        Inherits Global.System.Data.TypedTableBase(Of tSociosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tSocios"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tSociosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tSociosRow)
        End Function
    End Class

    Partial Public Class tSociosRow
        Inherits Global.System.Data.DataRow

        Private tabletSocios As tSociosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletSocios = CType(Me.Table,tSociosDataTable)
        End Sub
    End Class

    Partial Public Class tStrucFactDataTable
        Inherits Global.System.Data.TypedTableBase(Of tStrucFactRow)

        Private columnNumEmp As Global.System.Data.DataColumn

        Private columnbShwProc As Global.System.Data.DataColumn

        Private columnbSvrReal As Global.System.Data.DataColumn

        Private columnbFactGlobal As Global.System.Data.DataColumn

        Private columnsRutaCer As Global.System.Data.DataColumn

        Private columnsRutaKey As Global.System.Data.DataColumn

        Private columnsClavePriv As Global.System.Data.DataColumn

        Private columnsRutaXMLDestino As Global.System.Data.DataColumn

        Private columnsNombreArchXLM As Global.System.Data.DataColumn

        Private columnsRutaLogo As Global.System.Data.DataColumn

        Private columnsRFC As Global.System.Data.DataColumn

        Private columnsUsuario As Global.System.Data.DataColumn

        Private columnsClave As Global.System.Data.DataColumn

        Private columntpTipoPac As Global.System.Data.DataColumn

        Private columnsSerie As Global.System.Data.DataColumn

        Private columnlFolio As Global.System.Data.DataColumn

        Private columndtFecha As Global.System.Data.DataColumn

        Private columnfpFormaPago As Global.System.Data.DataColumn

        Private columnsMoneda As Global.System.Data.DataColumn

        Private columndTipoCambio As Global.System.Data.DataColumn

        Private columntcTipoComprobante As Global.System.Data.DataColumn

        Private columnmpMetodoPago As Global.System.Data.DataColumn

        Private columnleLugarExpedicion As Global.System.Data.DataColumn

        Private columnsEmRFC As Global.System.Data.DataColumn

        Private columnsEmNombre As Global.System.Data.DataColumn

        Private columnsEmDirCalle As Global.System.Data.DataColumn

        Private columnsEmDirNoExt As Global.System.Data.DataColumn

        Private columnsEmDirNoInt As Global.System.Data.DataColumn

        Private columnsEmDirColonia As Global.System.Data.DataColumn

        Private columnsEmDirLocalidad As Global.System.Data.DataColumn

        Private columnsEmDirReferencia As Global.System.Data.DataColumn

        Private columnsEmDirMunicipio As Global.System.Data.DataColumn

        Private columnsEmDirEstado As Global.System.Data.DataColumn

        Private columnsEmDirPais As Global.System.Data.DataColumn

        Private columnsEmDirCP As Global.System.Data.DataColumn

        Private columnsRegistroCC As Global.System.Data.DataColumn

        Private columndtFechaRegCC As Global.System.Data.DataColumn

        Private columnbMuestraDomFiscal As Global.System.Data.DataColumn

        Private columnbEsSucursal As Global.System.Data.DataColumn

        Private columnsExpDirCalle As Global.System.Data.DataColumn

        Private columnsExpDirNoExt As Global.System.Data.DataColumn

        Private columnsExpDirNoInt As Global.System.Data.DataColumn

        Private columnsExpDirColonia As Global.System.Data.DataColumn

        Private columnsExpDirLocalidad As Global.System.Data.DataColumn

        Private columnsExpDirReferencia As Global.System.Data.DataColumn

        Private columnsExpDirMunicipio As Global.System.Data.DataColumn

        Private columnsExpDirEstado As Global.System.Data.DataColumn

        Private columnsExpDirPais As Global.System.Data.DataColumn

        Private columnsExpDirCP As Global.System.Data.DataColumn

        Private columnbMuestraLugarExp As Global.System.Data.DataColumn

        Private columnbExpEnDomEm As Global.System.Data.DataColumn

        Private columnsRegimen As Global.System.Data.DataColumn

        Private columnsReRFC As Global.System.Data.DataColumn

        Private columnsReNombre As Global.System.Data.DataColumn

        Private columnsReDirCalle As Global.System.Data.DataColumn

        Private columnsReDirNoExt As Global.System.Data.DataColumn

        Private columnsReDirNoInt As Global.System.Data.DataColumn

        Private columnsReDirColonia As Global.System.Data.DataColumn

        Private columnsReDirLocalidad As Global.System.Data.DataColumn

        Private columnsReDirReferencia As Global.System.Data.DataColumn

        Private columnsReDirMunicipio As Global.System.Data.DataColumn

        Private columnsReDirEstado As Global.System.Data.DataColumn

        Private columnsReDirPais As Global.System.Data.DataColumn

        Private columnsReDirCP As Global.System.Data.DataColumn

        Private columnusUsoCFDI As Global.System.Data.DataColumn

        Private columnbMuestraDom As Global.System.Data.DataColumn

        Private columndtoTipoOperacion As Global.System.Data.DataColumn

        Private columnbTimbrar As Global.System.Data.DataColumn

        Private columnsObservaciones As Global.System.Data.DataColumn

        Private columnsCFDI_UUID As Global.System.Data.DataColumn

        Private columnbCFDI_Exito As Global.System.Data.DataColumn

        Private columnsCFDI_Error As Global.System.Data.DataColumn

        Private columnsCFDI_Msj As Global.System.Data.DataColumn

        Private columnsMoney_Tipo As Global.System.Data.DataColumn

        Private columndtMoney_Fecha As Global.System.Data.DataColumn

        Private columndtMoney_Time As Global.System.Data.DataColumn

        Private columnsMoney_CveClte As Global.System.Data.DataColumn

        Private columndMoney_Subtotal As Global.System.Data.DataColumn

        Private columnsMoney_UserName As Global.System.Data.DataColumn

        Private columnbMoney_Procesado As Global.System.Data.DataColumn

        Private columndtMoney_FechaProceso As Global.System.Data.DataColumn

        Public Event tStrucFactRowChanging As tStrucFactRowChangeEventHandler

        Public Event tStrucFactRowChanged As tStrucFactRowChangeEventHandler

        Public Event tStrucFactRowDeleting As tStrucFactRowChangeEventHandler

        Public Event tStrucFactRowDeleted As tStrucFactRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "tStrucFact"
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

        Public ReadOnly Property bFactGlobalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbFactGlobal
            End Get
        End Property

        Public ReadOnly Property sRutaCerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsRutaCer
            End Get
        End Property

        Public ReadOnly Property sRutaKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsRutaKey
            End Get
        End Property

        Public ReadOnly Property sClavePrivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsClavePriv
            End Get
        End Property

        Public ReadOnly Property sRutaXMLDestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsRutaXMLDestino
            End Get
        End Property

        Public ReadOnly Property sNombreArchXLMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsNombreArchXLM
            End Get
        End Property

        Public ReadOnly Property sRutaLogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsRutaLogo
            End Get
        End Property

        Public ReadOnly Property sRFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsRFC
            End Get
        End Property

        Public ReadOnly Property sUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsUsuario
            End Get
        End Property

        Public ReadOnly Property sClaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsClave
            End Get
        End Property

        Public ReadOnly Property tpTipoPacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntpTipoPac
            End Get
        End Property

        Public ReadOnly Property sSerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsSerie
            End Get
        End Property

        Public ReadOnly Property lFolioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlFolio
            End Get
        End Property

        Public ReadOnly Property dtFechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtFecha
            End Get
        End Property

        Public ReadOnly Property fpFormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpFormaPago
            End Get
        End Property

        Public ReadOnly Property sMonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsMoneda
            End Get
        End Property

        Public ReadOnly Property dTipoCambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndTipoCambio
            End Get
        End Property

        Public ReadOnly Property tcTipoComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntcTipoComprobante
            End Get
        End Property

        Public ReadOnly Property mpMetodoPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmpMetodoPago
            End Get
        End Property

        Public ReadOnly Property leLugarExpedicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnleLugarExpedicion
            End Get
        End Property

        Public ReadOnly Property sEmRFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsEmRFC
            End Get
        End Property

        Public ReadOnly Property sEmNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsEmNombre
            End Get
        End Property

        Public ReadOnly Property sEmDirCalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsEmDirCalle
            End Get
        End Property

        Public ReadOnly Property sEmDirNoExtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsEmDirNoExt
            End Get
        End Property

        Public ReadOnly Property sEmDirNoIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsEmDirNoInt
            End Get
        End Property

        Public ReadOnly Property sEmDirColoniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsEmDirColonia
            End Get
        End Property

        Public ReadOnly Property sEmDirLocalidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsEmDirLocalidad
            End Get
        End Property

        Public ReadOnly Property sEmDirReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsEmDirReferencia
            End Get
        End Property

        Public ReadOnly Property sEmDirMunicipioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsEmDirMunicipio
            End Get
        End Property

        Public ReadOnly Property sEmDirEstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsEmDirEstado
            End Get
        End Property

        Public ReadOnly Property sEmDirPaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsEmDirPais
            End Get
        End Property

        Public ReadOnly Property sEmDirCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsEmDirCP
            End Get
        End Property

        Public ReadOnly Property sRegistroCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsRegistroCC
            End Get
        End Property

        Public ReadOnly Property dtFechaRegCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtFechaRegCC
            End Get
        End Property

        Public ReadOnly Property bMuestraDomFiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbMuestraDomFiscal
            End Get
        End Property

        Public ReadOnly Property bEsSucursalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbEsSucursal
            End Get
        End Property

        Public ReadOnly Property sExpDirCalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsExpDirCalle
            End Get
        End Property

        Public ReadOnly Property sExpDirNoExtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsExpDirNoExt
            End Get
        End Property

        Public ReadOnly Property sExpDirNoIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsExpDirNoInt
            End Get
        End Property

        Public ReadOnly Property sExpDirColoniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsExpDirColonia
            End Get
        End Property

        Public ReadOnly Property sExpDirLocalidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsExpDirLocalidad
            End Get
        End Property

        Public ReadOnly Property sExpDirReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsExpDirReferencia
            End Get
        End Property

        Public ReadOnly Property sExpDirMunicipioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsExpDirMunicipio
            End Get
        End Property

        Public ReadOnly Property sExpDirEstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsExpDirEstado
            End Get
        End Property

        Public ReadOnly Property sExpDirPaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsExpDirPais
            End Get
        End Property

        Public ReadOnly Property sExpDirCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsExpDirCP
            End Get
        End Property

        Public ReadOnly Property bMuestraLugarExpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbMuestraLugarExp
            End Get
        End Property

        Public ReadOnly Property bExpEnDomEmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbExpEnDomEm
            End Get
        End Property

        Public ReadOnly Property sRegimenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsRegimen
            End Get
        End Property

        Public ReadOnly Property sReRFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsReRFC
            End Get
        End Property

        Public ReadOnly Property sReNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsReNombre
            End Get
        End Property

        Public ReadOnly Property sReDirCalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsReDirCalle
            End Get
        End Property

        Public ReadOnly Property sReDirNoExtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsReDirNoExt
            End Get
        End Property

        Public ReadOnly Property sReDirNoIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsReDirNoInt
            End Get
        End Property

        Public ReadOnly Property sReDirColoniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsReDirColonia
            End Get
        End Property

        Public ReadOnly Property sReDirLocalidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsReDirLocalidad
            End Get
        End Property

        Public ReadOnly Property sReDirReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsReDirReferencia
            End Get
        End Property

        Public ReadOnly Property sReDirMunicipioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsReDirMunicipio
            End Get
        End Property

        Public ReadOnly Property sReDirEstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsReDirEstado
            End Get
        End Property

        Public ReadOnly Property sReDirPaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsReDirPais
            End Get
        End Property

        Public ReadOnly Property sReDirCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsReDirCP
            End Get
        End Property

        Public ReadOnly Property usUsoCFDIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusUsoCFDI
            End Get
        End Property

        Public ReadOnly Property bMuestraDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbMuestraDom
            End Get
        End Property

        Public ReadOnly Property dtoTipoOperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtoTipoOperacion
            End Get
        End Property

        Public ReadOnly Property bTimbrarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbTimbrar
            End Get
        End Property

        Public ReadOnly Property sObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsObservaciones
            End Get
        End Property

        Public ReadOnly Property sCFDI_UUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsCFDI_UUID
            End Get
        End Property

        Public ReadOnly Property bCFDI_ExitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbCFDI_Exito
            End Get
        End Property

        Public ReadOnly Property sCFDI_ErrorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsCFDI_Error
            End Get
        End Property

        Public ReadOnly Property sCFDI_MsjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsCFDI_Msj
            End Get
        End Property

        Public ReadOnly Property sMoney_TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsMoney_Tipo
            End Get
        End Property

        Public ReadOnly Property dtMoney_FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtMoney_Fecha
            End Get
        End Property

        Public ReadOnly Property dtMoney_TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtMoney_Time
            End Get
        End Property
    End Class

    Public Class tStrucFactRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tStrucFactRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tStrucFactRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tStrucFactRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tStrucFactRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletStrucFact = CType(Me.Table,tStrucFactDataTable)
        End Sub
    End Class

    Partial Public Class tTelefonosDataTable
        Inherits Global.System.Data.TypedTableBase(Of tTelefonosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tTelefonos"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tTelefonosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tTelefonosRow)
        End Function
    End Class

    Partial Public Class tTelefonosRow
        Inherits Global.System.Data.DataRow

        Private tabletTelefonos As tTelefonosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletTelefonos = CType(Me.Table,tTelefonosDataTable)
        End Sub
    End Class

    Partial Public Class tTempCotizDataTable
        Inherits Global.System.Data.TypedTableBase(Of tTempCotizRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tTempCotiz"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tTempCotizRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tTempCotizRow)
        End Function
    End Class

    Partial Public Class tTempCotizRow
        Inherits Global.System.Data.DataRow

        Private tabletTempCotiz As tTempCotizDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletTempCotiz = CType(Me.Table,tTempCotizDataTable)
        End Sub
    End Class

    Partial Public Class tTempECCompanyDataTable
        Inherits Global.System.Data.TypedTableBase(Of tTempECCompanyRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tTempECCompany"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tTempECCompanyRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tTempECCompanyRow)
        End Function
    End Class

    Partial Public Class tTempECCompanyRow
        Inherits Global.System.Data.DataRow

        Private tabletTempECCompany As tTempECCompanyDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletTempECCompany = CType(Me.Table,tTempECCompanyDataTable)
        End Sub
    End Class

    Partial Public Class tTempExistDataTable
        Inherits Global.System.Data.TypedTableBase(Of tTempExistRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tTempExist"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tTempExistRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tTempExistRow)
        End Function
    End Class

    Partial Public Class tTempExistRow
        Inherits Global.System.Data.DataRow

        Private tabletTempExist As tTempExistDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletTempExist = CType(Me.Table,tTempExistDataTable)
        End Sub
    End Class

    Partial Public Class tTempFotoDataTable
        Inherits Global.System.Data.TypedTableBase(Of tTempFotoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tTempFoto"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tTempFotoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tTempFotoRow)
        End Function
    End Class

    Partial Public Class tTempFotoRow
        Inherits Global.System.Data.DataRow

        Private tabletTempFoto As tTempFotoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletTempFoto = CType(Me.Table,tTempFotoDataTable)
        End Sub
    End Class

    Partial Public Class tTempMonTotDataTable
        Inherits Global.System.Data.TypedTableBase(Of tTempMonTotRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tTempMonTot"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tTempMonTotRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tTempMonTotRow)
        End Function
    End Class

    Partial Public Class tTempMonTotRow
        Inherits Global.System.Data.DataRow

        Private tabletTempMonTot As tTempMonTotDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletTempMonTot = CType(Me.Table,tTempMonTotDataTable)
        End Sub
    End Class

    Partial Public Class tTempMovtosDataTable
        Inherits Global.System.Data.TypedTableBase(Of tTempMovtosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tTempMovtos"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tTempMovtosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tTempMovtosRow)
        End Function
    End Class

    Partial Public Class tTempMovtosRow
        Inherits Global.System.Data.DataRow

        Private tabletTempMovtos As tTempMovtosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletTempMovtos = CType(Me.Table,tTempMovtosDataTable)
        End Sub
    End Class

    Partial Public Class tTempNombresCompDataTable
        Inherits Global.System.Data.TypedTableBase(Of tTempNombresCompRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tTempNombresComp"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tTempNombresCompRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tTempNombresCompRow)
        End Function
    End Class

    Partial Public Class tTempNombresCompRow
        Inherits Global.System.Data.DataRow

        Private tabletTempNombresComp As tTempNombresCompDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletTempNombresComp = CType(Me.Table,tTempNombresCompDataTable)
        End Sub
    End Class

    Partial Public Class tTempOrdDataTable
        Inherits Global.System.Data.TypedTableBase(Of tTempOrdRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tTempOrd"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tTempOrdRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tTempOrdRow)
        End Function
    End Class

    Partial Public Class tTempOrdRow
        Inherits Global.System.Data.DataRow

        Private tabletTempOrd As tTempOrdDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletTempOrd = CType(Me.Table,tTempOrdDataTable)
        End Sub
    End Class

    Partial Public Class tTempPosicionDataTable
        Inherits Global.System.Data.TypedTableBase(Of tTempPosicionRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tTempPosicion"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tTempPosicionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tTempPosicionRow)
        End Function
    End Class

    Partial Public Class tTempPosicionRow
        Inherits Global.System.Data.DataRow

        Private tabletTempPosicion As tTempPosicionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletTempPosicion = CType(Me.Table,tTempPosicionDataTable)
        End Sub
    End Class

    Partial Public Class tTempQeQDataTable
        Inherits Global.System.Data.TypedTableBase(Of tTempQeQRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tTempQeQ"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tTempQeQRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tTempQeQRow)
        End Function
    End Class

    Partial Public Class tTempQeQRow
        Inherits Global.System.Data.DataRow

        Private tabletTempQeQ As tTempQeQDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletTempQeQ = CType(Me.Table,tTempQeQDataTable)
        End Sub
    End Class

    Partial Public Class tTempQuantumDataTable
        Inherits Global.System.Data.TypedTableBase(Of tTempQuantumRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tTempQuantum"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tTempQuantumRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tTempQuantumRow)
        End Function
    End Class

    Partial Public Class tTempQuantumRow
        Inherits Global.System.Data.DataRow

        Private tabletTempQuantum As tTempQuantumDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletTempQuantum = CType(Me.Table,tTempQuantumDataTable)
        End Sub
    End Class

    Partial Public Class tTiposDataTable
        Inherits Global.System.Data.TypedTableBase(Of tTiposRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tTipos"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tTiposRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tTiposRow)
        End Function
    End Class

    Partial Public Class tTiposRow
        Inherits Global.System.Data.DataRow

        Private tabletTipos As tTiposDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletTipos = CType(Me.Table,tTiposDataTable)
        End Sub
    End Class

    Partial Public Class tTiposDoctoDataTable
        Inherits Global.System.Data.TypedTableBase(Of tTiposDoctoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tTiposDocto"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tTiposDoctoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tTiposDoctoRow)
        End Function
    End Class

    Partial Public Class tTiposDoctoRow
        Inherits Global.System.Data.DataRow

        Private tabletTiposDocto As tTiposDoctoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletTiposDocto = CType(Me.Table,tTiposDoctoDataTable)
        End Sub
    End Class

    Partial Public Class tTiposIdDataTable
        Inherits Global.System.Data.TypedTableBase(Of tTiposIdRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tTiposId"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tTiposIdRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tTiposIdRow)
        End Function
    End Class

    Partial Public Class tTiposIdRow
        Inherits Global.System.Data.DataRow

        Private tabletTiposId As tTiposIdDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletTiposId = CType(Me.Table,tTiposIdDataTable)
        End Sub
    End Class

    Partial Public Class tTmpECClteDataTable
        Inherits Global.System.Data.TypedTableBase(Of tTmpECClteRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tTmpECClte"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tTmpECClteRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tTmpECClteRow)
        End Function
    End Class

    Partial Public Class tTmpECClteRow
        Inherits Global.System.Data.DataRow

        Private tabletTmpECClte As tTmpECClteDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletTmpECClte = CType(Me.Table,tTmpECClteDataTable)
        End Sub
    End Class

    Partial Public Class tUnidadesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tUnidadesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tUnidades"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tUnidadesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tUnidadesRow)
        End Function
    End Class

    Partial Public Class tUnidadesRow
        Inherits Global.System.Data.DataRow

        Private tabletUnidades As tUnidadesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletUnidades = CType(Me.Table,tUnidadesDataTable)
        End Sub
    End Class

    Partial Public Class tUsrDetecBloqDataTable
        Inherits Global.System.Data.TypedTableBase(Of tUsrDetecBloqRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tUsrDetecBloq"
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tUsrDetecBloqRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tUsrDetecBloqRow)
        End Function
    End Class

    Partial Public Class tUsrDetecBloqRow
        Inherits Global.System.Data.DataRow

        Private tabletUsrDetecBloq As tUsrDetecBloqDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletUsrDetecBloq = CType(Me.Table,tUsrDetecBloqDataTable)
        End Sub
    End Class
End Class
