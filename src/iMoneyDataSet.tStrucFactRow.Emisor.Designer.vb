Option Strict Off
Option Explicit On

Partial Public Class iMoneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tStrucFactRow
        Inherits Global.System.Data.DataRow
        
        Private tabletStrucFact As tStrucFactDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property bFactGlobal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.bFactGlobalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'bFactGlobal' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.bFactGlobalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sRutaCer() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sRutaCerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sRutaCer' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sRutaCerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sRutaKey() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sRutaKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sRutaKey' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sRutaKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sClavePriv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sClavePrivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sClavePriv' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sClavePrivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sRutaXMLDestino() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sRutaXMLDestinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sRutaXMLDestino' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sRutaXMLDestinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sNombreArchXLM() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sNombreArchXLMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sNombreArchXLM' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sNombreArchXLMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sRutaLogo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sRutaLogoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sRutaLogo' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sRutaLogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sRFC() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sRFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sRFC' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sRFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sUsuario() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sUsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sUsuario' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sClave() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sClaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sClave' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sClaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property tpTipoPac() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.tpTipoPacColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tpTipoPac' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.tpTipoPacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sSerie() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sSerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sSerie' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sSerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property lFolio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.lFolioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'lFolio' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.lFolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property dtFecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.dtFechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dtFecha' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.dtFechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fpFormaPago() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.fpFormaPagoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fpFormaPago' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.fpFormaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sMoneda() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sMonedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sMoneda' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sMonedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property dTipoCambio() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.dTipoCambioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dTipoCambio' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.dTipoCambioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property tcTipoComprobante() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.tcTipoComprobanteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tcTipoComprobante' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.tcTipoComprobanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property mpMetodoPago() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.mpMetodoPagoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'mpMetodoPago' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.mpMetodoPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property leLugarExpedicion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.leLugarExpedicionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'leLugarExpedicion' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.leLugarExpedicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sEmRFC() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sEmRFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sEmRFC' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sEmRFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sEmNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sEmNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sEmNombre' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sEmNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sEmDirCalle() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sEmDirCalleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sEmDirCalle' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sEmDirCalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sEmDirNoExt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sEmDirNoExtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sEmDirNoExt' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sEmDirNoExtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sEmDirNoInt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sEmDirNoIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sEmDirNoInt' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sEmDirNoIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sEmDirColonia() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sEmDirColoniaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sEmDirColonia' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sEmDirColoniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sEmDirLocalidad() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sEmDirLocalidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sEmDirLocalidad' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sEmDirLocalidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sEmDirReferencia() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sEmDirReferenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sEmDirReferencia' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sEmDirReferenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sEmDirMunicipio() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sEmDirMunicipioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sEmDirMunicipio' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sEmDirMunicipioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sEmDirEstado() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sEmDirEstadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sEmDirEstado' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sEmDirEstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sEmDirPais() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sEmDirPaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sEmDirPais' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sEmDirPaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sEmDirCP() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sEmDirCPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sEmDirCP' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sEmDirCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sRegistroCC() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sRegistroCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sRegistroCC' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sRegistroCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property dtFechaRegCC() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.dtFechaRegCCColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dtFechaRegCC' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.dtFechaRegCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property bMuestraDomFiscal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.bMuestraDomFiscalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'bMuestraDomFiscal' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.bMuestraDomFiscalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property bEsSucursal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.bEsSucursalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'bEsSucursal' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.bEsSucursalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sExpDirCalle() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sExpDirCalleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sExpDirCalle' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sExpDirCalleColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
