Option Strict Off
Option Explicit On

Namespace iMoneyDataSetTableAdapters
    
    Partial Public Class tStrucFactTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal NumEmp As Global.System.Nullable(Of Integer), ByVal bShwProc As Boolean, ByVal bSvrReal As Boolean, ByVal bFactGlobal As Boolean, ByVal sRutaCer As String, ByVal sRutaKey As String, ByVal sClavePriv As String, ByVal sRutaXMLDestino As String, ByVal sNombreArchXLM As String, ByVal sRutaLogo As String, ByVal sRFC As String, ByVal sUsuario As String, ByVal sClave As String, ByVal tpTipoPac As Global.System.Nullable(Of Integer), ByVal sSerie As String, ByVal lFolio As Global.System.Nullable(Of Integer), ByVal dtFecha As Date, ByVal fpFormaPago As Integer, ByVal sMoneda As String, ByVal dTipoCambio As Double, ByVal tcTipoComprobante As Integer, ByVal mpMetodoPago As Integer, ByVal leLugarExpedicion As String, ByVal sEmRFC As String, ByVal sEmNombre As String, ByVal sEmDirCalle As String, ByVal sEmDirNoExt As String, ByVal sEmDirNoInt As String, ByVal sEmDirColonia As String, ByVal sEmDirLocalidad As String, ByVal sEmDirReferencia As String, ByVal sEmDirMunicipio As String, ByVal sEmDirEstado As String, ByVal sEmDirPais As String, ByVal sEmDirCP As String, ByVal sRegistroCC As String, ByVal dtFechaRegCC As Date, ByVal bMuestraDomFiscal As Boolean, ByVal bEsSucursal As Boolean, ByVal sExpDirCalle As String, ByVal sExpDirNoExt As String, ByVal sExpDirNoInt As String, ByVal sExpDirColonia As String, ByVal sExpDirLocalidad As String, ByVal sExpDirReferencia As String, ByVal sExpDirMunicipio As String, ByVal sExpDirEstado As String, ByVal sExpDirPais As String, ByVal sExpDirCP As String, ByVal bMuestraLugarExp As Boolean, ByVal bExpEnDomEm As Boolean, ByVal sRegimen As String, ByVal sReRFC As String, ByVal sReNombre As String, ByVal sReDirCalle As String, ByVal sReDirNoExt As String, ByVal sReDirNoInt As String, ByVal sReDirColonia As String, ByVal sReDirLocalidad As String, ByVal sReDirReferencia As String, ByVal sReDirMunicipio As String, ByVal sReDirEstado As String, ByVal sReDirPais As String, ByVal sReDirCP As String, ByVal usUsoCFDI As Integer, ByVal bMuestraDom As Boolean, ByVal dtoTipoOperacion As Integer, ByVal bTimbrar As Boolean, ByVal sObservaciones As String, ByVal sCFDI_UUID As String, ByVal bCFDI_Exito As Boolean, ByVal sCFDI_Error As String, ByVal sCFDI_Msj As String, ByVal sMoney_Tipo As String, ByVal dtMoney_Fecha As Global.System.Nullable(Of Date), ByVal dtMoney_Time As Global.System.Nullable(Of Date), ByVal sMoney_CveClte As String, ByVal dMoney_Subtotal As Global.System.Nullable(Of Double), ByVal sMoney_UserName As String, ByVal bMoney_Procesado As Boolean, ByVal dtMoney_FechaProceso As Global.System.Nullable(Of Date)) As Integer
            If (NumEmp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(NumEmp.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(bShwProc,Boolean)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(bSvrReal,Boolean)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(bFactGlobal,Boolean)
            If (sRutaCer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sRutaCer")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(sRutaCer,String)
            End If
            If (sRutaKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sRutaKey")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(sRutaKey,String)
            End If
            If (sClavePriv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sClavePriv")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(sClavePriv,String)
            End If
            If (sRutaXMLDestino Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sRutaXMLDestino")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(sRutaXMLDestino,String)
            End If
            If (sNombreArchXLM Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sNombreArchXLM")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(sNombreArchXLM,String)
            End If
            If (sRutaLogo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(sRutaLogo,String)
            End If
            If (sRFC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(sRFC,String)
            End If
            If (sUsuario Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(sUsuario,String)
            End If
            If (sClave Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(sClave,String)
            End If
            If (tpTipoPac.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(tpTipoPac.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (sSerie Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(sSerie,String)
            End If
            If (lFolio.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(lFolio.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(dtFecha,Date)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(fpFormaPago,Integer)
            If (sMoneda Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sMoneda")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(sMoneda,String)
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(dTipoCambio,Double)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(tcTipoComprobante,Integer)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(mpMetodoPago,Integer)
            If (leLugarExpedicion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("leLugarExpedicion")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(leLugarExpedicion,String)
            End If
            If (sEmRFC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sEmRFC")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(sEmRFC,String)
            End If
            If (sEmNombre Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(sEmNombre,String)
            End If
            If (sEmDirCalle Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(sEmDirCalle,String)
            End If
            If (sEmDirNoExt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(sEmDirNoExt,String)
            End If
            If (sEmDirNoInt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(sEmDirNoInt,String)
            End If
            If (sEmDirColonia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(sEmDirColonia,String)
            End If
            If (sEmDirLocalidad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(sEmDirLocalidad,String)
            End If
            If (sEmDirReferencia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(sEmDirReferencia,String)
            End If
            If (sEmDirMunicipio Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(sEmDirMunicipio,String)
            End If
            If (sEmDirEstado Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(sEmDirEstado,String)
            End If
            If (sEmDirPais Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(sEmDirPais,String)
            End If
            If (sEmDirCP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(sEmDirCP,String)
            End If
            If (sRegistroCC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(sRegistroCC,String)
            End If
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(dtFechaRegCC,Date)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(bMuestraDomFiscal,Boolean)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(bEsSucursal,Boolean)
            If (sExpDirCalle Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(sExpDirCalle,String)
            End If
            If (sExpDirNoExt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(sExpDirNoExt,String)
            End If
            If (sExpDirNoInt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(sExpDirNoInt,String)
            End If
            If (sExpDirColonia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(sExpDirColonia,String)
            End If
            If (sExpDirLocalidad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(sExpDirLocalidad,String)
            End If
            If (sExpDirReferencia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(sExpDirReferencia,String)
            End If
            If (sExpDirMunicipio Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(sExpDirMunicipio,String)
            End If
            If (sExpDirEstado Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(sExpDirEstado,String)
            End If
            If (sExpDirPais Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(sExpDirPais,String)
            End If
            If (sExpDirCP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(sExpDirCP,String)
            End If
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(bMuestraLugarExp,Boolean)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(bExpEnDomEm,Boolean)
            If (sRegimen Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sRegimen")
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(sRegimen,String)
            End If
            If (sReRFC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sReRFC")
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(sReRFC,String)
            End If
            If (sReNombre Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(sReNombre,String)
            End If
            If (sReDirCalle Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(sReDirCalle,String)
            End If
            If (sReDirNoExt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(sReDirNoExt,String)
            End If
            If (sReDirNoInt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(sReDirNoInt,String)
            End If
            If (sReDirColonia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(sReDirColonia,String)
            End If
            If (sReDirLocalidad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(sReDirLocalidad,String)
            End If
            If (sReDirReferencia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(sReDirReferencia,String)
            End If
            If (sReDirMunicipio Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(sReDirMunicipio,String)
            End If
            If (sReDirEstado Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(sReDirEstado,String)
            End If
            If (sReDirPais Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(sReDirPais,String)
            End If
            If (sReDirCP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(sReDirCP,String)
            End If
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(usUsoCFDI,Integer)
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(bMuestraDom,Boolean)
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(dtoTipoOperacion,Integer)
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(bTimbrar,Boolean)
            If (sObservaciones Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(sObservaciones,String)
            End If
            If (sCFDI_UUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(sCFDI_UUID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(bCFDI_Exito,Boolean)
            If (sCFDI_Error Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(sCFDI_Error,String)
            End If
            If (sCFDI_Msj Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(sCFDI_Msj,String)
            End If
            If (sMoney_Tipo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(sMoney_Tipo,String)
            End If
            If (dtMoney_Fecha.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(dtMoney_Fecha.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (dtMoney_Time.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(dtMoney_Time.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (sMoney_CveClte Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(sMoney_CveClte,String)
            End If
            If (dMoney_Subtotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(dMoney_Subtotal.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (sMoney_UserName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(sMoney_UserName,String)
            End If
            Me.Adapter.InsertCommand.Parameters(79).Value = CType(bMoney_Procesado,Boolean)
            If (dtMoney_FechaProceso.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(dtMoney_FechaProceso.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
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
