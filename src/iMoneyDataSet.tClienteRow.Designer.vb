Option Strict Off
Option Explicit On

Partial Public Class iMoneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tCiudadRow
        Inherits Global.System.Data.DataRow
        
        Private tabletCiudad As tCiudadDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetAltoRiesgoNull()
            Me(Me.tabletCiudad.AltoRiesgoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tClienteRow
        Inherits Global.System.Data.DataRow
        
        Private tabletCliente As tClienteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletCliente = CType(Me.Table,tClienteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumEmp() As Short
            Get
                Return CType(Me(Me.tabletCliente.NumEmpColumn),Short)
            End Get
            Set
                Me(Me.tabletCliente.NumEmpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClaveCliente() As String
            Get
                Return CType(Me(Me.tabletCliente.ClaveClienteColumn),String)
            End Get
            Set
                Me(Me.tabletCliente.ClaveClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClaveSector() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.ClaveSectorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveSector' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.ClaveSectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Domicilio() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.DomicilioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Domicilio' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.DomicilioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Colonia() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.ColoniaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Colonia' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.ColoniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClaveCiudad() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.ClaveCiudadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveCiudad' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.ClaveCiudadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Tel' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fax' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RFC() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.RFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RFC' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.RFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CP() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.CPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CP' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.CPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EMail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.EMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMail' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.EMailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesUltCierre() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.MesUltCierreColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MesUltCierre' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.MesUltCierreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property YearUltCierre() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.YearUltCierreColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'YearUltCierre' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.YearUltCierreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IncEnEdoCta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.IncEnEdoCtaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IncEnEdoCta' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.IncEnEdoCtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ident() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.IdentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ident' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.IdentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FecUltAct() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.FecUltActColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FecUltAct' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.FecUltActColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FecAntInuI1() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.FecAntInuI1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FecAntInuI1' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.FecAntInuI1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FecUltInuI1() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.FecUltInuI1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FecUltInuI1' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.FecUltInuI1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Extranjero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.ExtranjeroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Extranjero' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.ExtranjeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PersonaMoral() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.PersonaMoralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PersonaMoral' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.PersonaMoralColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApellidoPaterno() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.ApellidoPaternoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ApellidoPaterno' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.ApellidoPaternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApellidoMaterno() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.ApellidoMaternoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ApellidoMaterno' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.ApellidoMaternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CURP() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.CURPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CURP' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.CURPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FecNac() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.FecNacColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FecNac' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.FecNacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NombreComer() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.NombreComerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreComer' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.NombreComerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumeroDivisa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.NumeroDivisaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroDivisa' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.NumeroDivisaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClaveGrupo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.ClaveGrupoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveGrupo' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.ClaveGrupoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClaveId() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.ClaveIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveId' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.ClaveIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GblPersonId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.GblPersonIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GblPersonId' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.GblPersonIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClavePais() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.ClavePaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClavePais' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.ClavePaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClaveNacion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.ClaveNacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveNacion' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.ClaveNacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoCliente() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.TipoClienteColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoCliente' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.TipoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClaveRiesgo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.ClaveRiesgoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveRiesgo' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.ClaveRiesgoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NombAdmon() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.NombAdmonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombAdmon' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.NombAdmonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApPatAdmon() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.ApPatAdmonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ApPatAdmon' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.ApPatAdmonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApMatAdmon() As String
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.ApMatAdmonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ApMatAdmon' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.ApMatAdmonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FechaAlta() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletCliente.FechaAltaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaAlta' de la tabla 'tCliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliente.FechaAltaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
