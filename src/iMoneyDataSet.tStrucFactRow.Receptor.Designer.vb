Option Strict Off
Option Explicit On

Partial Public Class iMoneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tStrucFactRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sExpDirNoExt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sExpDirNoExtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sExpDirNoExt' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sExpDirNoExtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sExpDirNoInt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sExpDirNoIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sExpDirNoInt' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sExpDirNoIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sExpDirColonia() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sExpDirColoniaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sExpDirColonia' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sExpDirColoniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sExpDirLocalidad() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sExpDirLocalidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sExpDirLocalidad' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sExpDirLocalidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sExpDirReferencia() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sExpDirReferenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sExpDirReferencia' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sExpDirReferenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sExpDirMunicipio() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sExpDirMunicipioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sExpDirMunicipio' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sExpDirMunicipioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sExpDirEstado() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sExpDirEstadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sExpDirEstado' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sExpDirEstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sExpDirPais() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sExpDirPaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sExpDirPais' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sExpDirPaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sExpDirCP() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sExpDirCPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sExpDirCP' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sExpDirCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property bMuestraLugarExp() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.bMuestraLugarExpColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'bMuestraLugarExp' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.bMuestraLugarExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property bExpEnDomEm() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.bExpEnDomEmColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'bExpEnDomEm' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.bExpEnDomEmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sRegimen() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sRegimenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sRegimen' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sRegimenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sReRFC() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sReRFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sReRFC' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sReRFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sReNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sReNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sReNombre' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sReNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sReDirCalle() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sReDirCalleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sReDirCalle' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sReDirCalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sReDirNoExt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sReDirNoExtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sReDirNoExt' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sReDirNoExtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sReDirNoInt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sReDirNoIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sReDirNoInt' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sReDirNoIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sReDirColonia() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sReDirColoniaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sReDirColonia' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sReDirColoniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sReDirLocalidad() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sReDirLocalidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sReDirLocalidad' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sReDirLocalidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sReDirReferencia() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sReDirReferenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sReDirReferencia' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sReDirReferenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sReDirMunicipio() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sReDirMunicipioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sReDirMunicipio' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sReDirMunicipioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sReDirEstado() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sReDirEstadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sReDirEstado' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sReDirEstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sReDirPais() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sReDirPaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sReDirPais' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sReDirPaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sReDirCP() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sReDirCPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sReDirCP' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sReDirCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property usUsoCFDI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.usUsoCFDIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'usUsoCFDI' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.usUsoCFDIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property bMuestraDom() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.bMuestraDomColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'bMuestraDom' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.bMuestraDomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property dtoTipoOperacion() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.dtoTipoOperacionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dtoTipoOperacion' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.dtoTipoOperacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property bTimbrar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.bTimbrarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'bTimbrar' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.bTimbrarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sObservaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sObservaciones' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sCFDI_UUID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sCFDI_UUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sCFDI_UUID' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sCFDI_UUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property bCFDI_Exito() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.bCFDI_ExitoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'bCFDI_Exito' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.bCFDI_ExitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sCFDI_Error() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sCFDI_ErrorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sCFDI_Error' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sCFDI_ErrorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sCFDI_Msj() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sCFDI_MsjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sCFDI_Msj' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sCFDI_MsjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sMoney_Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.sMoney_TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sMoney_Tipo' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.sMoney_TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property dtMoney_Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.dtMoney_FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dtMoney_Fecha' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.dtMoney_FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property dtMoney_Time() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletStrucFact.dtMoney_TimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dtMoney_Time' de la tabla 'tStrucFact' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletStrucFact.dtMoney_TimeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
