Option Strict Off
Option Explicit On

Namespace iMoneyDataSetTableAdapters
    
    Partial Public Class tClienteTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Overloads Function Insert( _
                    ByVal NumEmp As Short,  _
                    ByVal ClaveCliente As String,  _
                    ByVal Nombre As String,  _
                    ByVal ClaveSector As String,  _
                    ByVal Domicilio As String,  _
                    ByVal Colonia As String,  _
                    ByVal ClaveCiudad As String,  _
                    ByVal Tel As String,  _
                    ByVal Fax As String,  _
                    ByVal RFC As String,  _
                    ByVal CP As String,  _
                    ByVal EMail As String,  _
                    ByVal MesUltCierre As Global.System.Nullable(Of Short),  _
                    ByVal YearUltCierre As Global.System.Nullable(Of Short),  _
                    ByVal IncEnEdoCta As Boolean,  _
                    ByVal Ident As String,  _
                    ByVal FecUltAct As Global.System.Nullable(Of Date),  _
                    ByVal FecAntInuI1 As Global.System.Nullable(Of Date),  _
                    ByVal FecUltInuI1 As Global.System.Nullable(Of Date),  _
                    ByVal Extranjero As Boolean,  _
                    ByVal PersonaMoral As Boolean,  _
                    ByVal ApellidoPaterno As String,  _
                    ByVal ApellidoMaterno As String,  _
                    ByVal CURP As String,  _
                    ByVal FecNac As Global.System.Nullable(Of Date),  _
                    ByVal NombreComer As String,  _
                    ByVal NumeroDivisa As Global.System.Nullable(Of Integer),  _
                    ByVal ClaveGrupo As String,  _
                    ByVal ClaveId As String,  _
                    ByVal GblPersonId As Global.System.Nullable(Of Integer),  _
                    ByVal ClavePais As String,  _
                    ByVal ClaveNacion As String,  _
                    ByVal TipoCliente As Global.System.Nullable(Of Short),  _
                    ByVal ClaveRiesgo As String,  _
                    ByVal NombAdmon As String,  _
                    ByVal ApPatAdmon As String,  _
                    ByVal ApMatAdmon As String,  _
                    ByVal FechaAlta As Global.System.Nullable(Of Date),  _
                    ByVal FIEL As String,  _
                    ByVal Observaciones As String,  _
                    ByVal Genero As Global.System.Nullable(Of Short),  _
                    ByVal CveEdoNac As String,  _
                    ByVal NumExt As String,  _
                    ByVal NumInt As String,  _
                    ByVal Municipio As String,  _
                    ByVal ClaveORegistro As String,  _
                    ByVal IdPersonaAdmon As Global.System.Nullable(Of Integer),  _
                    ByVal Fideicomiso As Boolean,  _
                    ByVal FecVencId As Global.System.Nullable(Of Date),  _
                    ByVal FecActExp As Global.System.Nullable(Of Date),  _
                    ByVal ObjetoSocial As String,  _
                    ByVal CapitalSocial As Global.System.Nullable(Of Integer),  _
                    ByVal Eliminado As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(NumEmp,Short)
            If (ClaveCliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClaveCliente")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ClaveCliente,String)
            End If
            If (Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Nombre,String)
            End If
            If (ClaveSector Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClaveSector")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ClaveSector,String)
            End If
            If (Domicilio Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Domicilio,String)
            End If
            If (Colonia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Colonia,String)
            End If
            If (ClaveCiudad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ClaveCiudad,String)
            End If
            If (Tel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Tel,String)
            End If
            If (Fax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Fax,String)
            End If
            If (RFC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(RFC,String)
            End If
            If (CP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(CP,String)
            End If
            If (EMail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(EMail,String)
            End If
            If (MesUltCierre.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(MesUltCierre.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (YearUltCierre.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(YearUltCierre.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(IncEnEdoCta,Boolean)
            If (Ident Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Ident,String)
            End If
            If (FecUltAct.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(FecUltAct.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (FecAntInuI1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(FecAntInuI1.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (FecUltInuI1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(FecUltInuI1.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Extranjero,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(PersonaMoral,Boolean)
            If (ApellidoPaterno Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(ApellidoPaterno,String)
            End If
            If (ApellidoMaterno Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(ApellidoMaterno,String)
            End If
            If (CURP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(CURP,String)
            End If
            If (FecNac.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(FecNac.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (NombreComer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(NombreComer,String)
            End If
            If (NumeroDivisa.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(NumeroDivisa.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (ClaveGrupo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(ClaveGrupo,String)
            End If
            If (ClaveId Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(ClaveId,String)
            End If
            If (GblPersonId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(GblPersonId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (ClavePais Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ClavePais,String)
            End If
            If (ClaveNacion Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(ClaveNacion,String)
            End If
            If (TipoCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(TipoCliente.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (ClaveRiesgo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ClaveRiesgo,String)
            End If
            If (NombAdmon Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(NombAdmon,String)
            End If
            If (ApPatAdmon Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ApPatAdmon,String)
            End If
            If (ApMatAdmon Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(ApMatAdmon,String)
            End If
            If (FechaAlta.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(FechaAlta.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (FIEL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(FIEL,String)
            End If
            If (Observaciones Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Observaciones,String)
            End If
            If (Genero.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Genero.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (CveEdoNac Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(CveEdoNac,String)
            End If
            If (NumExt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(NumExt,String)
            End If
            If (NumInt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(NumInt,String)
            End If
            If (Municipio Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Municipio,String)
            End If
            If (ClaveORegistro Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(ClaveORegistro,String)
            End If
            If (IdPersonaAdmon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(IdPersonaAdmon.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(Fideicomiso,Boolean)
            If (FecVencId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(FecVencId.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (FecActExp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(FecActExp.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (ObjetoSocial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(ObjetoSocial,String)
            End If
            If (CapitalSocial.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(CapitalSocial.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(Eliminado,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
