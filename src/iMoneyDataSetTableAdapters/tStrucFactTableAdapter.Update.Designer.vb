Option Strict Off
Option Explicit On

Namespace iMoneyDataSetTableAdapters
    
    Partial Public Class tStrucFactTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal NumEmp As Global.System.Nullable(Of Integer),  _
                    ByVal bShwProc As Boolean,  _
                    ByVal bSvrReal As Boolean,  _
                    ByVal bFactGlobal As Boolean,  _
                    ByVal sRutaCer As String,  _
                    ByVal sRutaKey As String,  _
                    ByVal sClavePriv As String,  _
                    ByVal sRutaXMLDestino As String,  _
                    ByVal sNombreArchXLM As String,  _
                    ByVal sRutaLogo As String,  _
                    ByVal sRFC As String,  _
                    ByVal sUsuario As String,  _
                    ByVal sClave As String,  _
                    ByVal tpTipoPac As Global.System.Nullable(Of Integer),  _
                    ByVal sSerie As String,  _
                    ByVal lFolio As Global.System.Nullable(Of Integer),  _
                    ByVal dtFecha As Date,  _
                    ByVal fpFormaPago As Integer,  _
                    ByVal sMoneda As String,  _
                    ByVal dTipoCambio As Double,  _
                    ByVal tcTipoComprobante As Integer,  _
                    ByVal mpMetodoPago As Integer,  _
                    ByVal leLugarExpedicion As String,  _
                    ByVal sEmRFC As String,  _
                    ByVal sEmNombre As String,  _
                    ByVal sEmDirCalle As String,  _
                    ByVal sEmDirNoExt As String,  _
                    ByVal sEmDirNoInt As String,  _
                    ByVal sEmDirColonia As String,  _
                    ByVal sEmDirLocalidad As String,  _
                    ByVal sEmDirReferencia As String,  _
                    ByVal sEmDirMunicipio As String,  _
                    ByVal sEmDirEstado As String,  _
                    ByVal sEmDirPais As String,  _
                    ByVal sEmDirCP As String,  _
                    ByVal sRegistroCC As String,  _
                    ByVal dtFechaRegCC As Date,  _
                    ByVal bMuestraDomFiscal As Boolean,  _
                    ByVal bEsSucursal As Boolean,  _
                    ByVal sExpDirCalle As String,  _
                    ByVal sExpDirNoExt As String,  _
                    ByVal sExpDirNoInt As String,  _
                    ByVal sExpDirColonia As String,  _
                    ByVal sExpDirLocalidad As String,  _
                    ByVal sExpDirReferencia As String,  _
                    ByVal sExpDirMunicipio As String,  _
                    ByVal sExpDirEstado As String,  _
                    ByVal sExpDirPais As String,  _
                    ByVal sExpDirCP As String,  _
                    ByVal bMuestraLugarExp As Boolean,  _
                    ByVal bExpEnDomEm As Boolean,  _
                    ByVal sRegimen As String,  _
                    ByVal sReRFC As String,  _
                    ByVal sReNombre As String,  _
                    ByVal sReDirCalle As String,  _
                    ByVal sReDirNoExt As String,  _
                    ByVal sReDirNoInt As String,  _
                    ByVal sReDirColonia As String,  _
                    ByVal sReDirLocalidad As String,  _
                    ByVal sReDirReferencia As String,  _
                    ByVal sReDirMunicipio As String,  _
                    ByVal sReDirEstado As String,  _
                    ByVal sReDirPais As String,  _
                    ByVal sReDirCP As String,  _
                    ByVal usUsoCFDI As Integer,  _
                    ByVal bMuestraDom As Boolean,  _
                    ByVal dtoTipoOperacion As Integer,  _
                    ByVal bTimbrar As Boolean,  _
                    ByVal sObservaciones As String,  _
                    ByVal sCFDI_UUID As String,  _
                    ByVal bCFDI_Exito As Boolean,  _
                    ByVal sCFDI_Error As String,  _
                    ByVal sCFDI_Msj As String,  _
                    ByVal sMoney_Tipo As String,  _
                    ByVal dtMoney_Fecha As Global.System.Nullable(Of Date),  _
                    ByVal dtMoney_Time As Global.System.Nullable(Of Date),  _
                    ByVal sMoney_CveClte As String,  _
                    ByVal dMoney_Subtotal As Global.System.Nullable(Of Double),  _
                    ByVal sMoney_UserName As String,  _
                    ByVal bMoney_Procesado As Boolean,  _
                    ByVal dtMoney_FechaProceso As Global.System.Nullable(Of Date),  _
                    ByVal Original_NumEmp As Global.System.Nullable(Of Integer),  _
                    ByVal Original_bShwProc As Boolean,  _
                    ByVal Original_bSvrReal As Boolean,  _
                    ByVal Original_bFactGlobal As Boolean,  _
                    ByVal Original_sRutaCer As String,  _
                    ByVal Original_sRutaKey As String,  _
                    ByVal Original_sClavePriv As String,  _
                    ByVal Original_sRutaXMLDestino As String,  _
                    ByVal Original_sNombreArchXLM As String,  _
                    ByVal Original_sRutaLogo As String,  _
                    ByVal Original_sRFC As String,  _
                    ByVal Original_sUsuario As String,  _
                    ByVal Original_sClave As String,  _
                    ByVal Original_tpTipoPac As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sSerie As String,  _
                    ByVal Original_lFolio As Global.System.Nullable(Of Integer),  _
                    ByVal Original_dtFecha As Date,  _
                    ByVal Original_fpFormaPago As Integer,  _
                    ByVal Original_sMoneda As String,  _
                    ByVal Original_dTipoCambio As Double,  _
                    ByVal Original_tcTipoComprobante As Integer,  _
                    ByVal Original_mpMetodoPago As Integer,  _
                    ByVal Original_leLugarExpedicion As String,  _
                    ByVal Original_sEmRFC As String,  _
                    ByVal Original_sEmNombre As String,  _
                    ByVal Original_sEmDirCalle As String,  _
                    ByVal Original_sEmDirNoExt As String,  _
                    ByVal Original_sEmDirNoInt As String,  _
                    ByVal Original_sEmDirColonia As String,  _
                    ByVal Original_sEmDirLocalidad As String,  _
                    ByVal Original_sEmDirReferencia As String,  _
                    ByVal Original_sEmDirMunicipio As String,  _
                    ByVal Original_sEmDirEstado As String,  _
                    ByVal Original_sEmDirPais As String,  _
                    ByVal Original_sEmDirCP As String,  _
                    ByVal Original_sRegistroCC As String,  _
                    ByVal Original_dtFechaRegCC As Date,  _
                    ByVal Original_bMuestraDomFiscal As Boolean,  _
                    ByVal Original_bEsSucursal As Boolean,  _
                    ByVal Original_sExpDirCalle As String,  _
                    ByVal Original_sExpDirNoExt As String,  _
                    ByVal Original_sExpDirNoInt As String,  _
                    ByVal Original_sExpDirColonia As String,  _
                    ByVal Original_sExpDirLocalidad As String,  _
                    ByVal Original_sExpDirReferencia As String,  _
                    ByVal Original_sExpDirMunicipio As String,  _
                    ByVal Original_sExpDirEstado As String,  _
                    ByVal Original_sExpDirPais As String,  _
                    ByVal Original_sExpDirCP As String,  _
                    ByVal Original_bMuestraLugarExp As Boolean,  _
                    ByVal Original_bExpEnDomEm As Boolean,  _
                    ByVal Original_sRegimen As String,  _
                    ByVal Original_sReRFC As String,  _
                    ByVal Original_sReNombre As String,  _
                    ByVal Original_sReDirCalle As String,  _
                    ByVal Original_sReDirNoExt As String,  _
                    ByVal Original_sReDirNoInt As String,  _
                    ByVal Original_sReDirColonia As String,  _
                    ByVal Original_sReDirLocalidad As String,  _
                    ByVal Original_sReDirReferencia As String,  _
                    ByVal Original_sReDirMunicipio As String,  _
                    ByVal Original_sReDirEstado As String,  _
                    ByVal Original_sReDirPais As String,  _
                    ByVal Original_sReDirCP As String,  _
                    ByVal Original_usUsoCFDI As Integer,  _
                    ByVal Original_bMuestraDom As Boolean,  _
                    ByVal Original_dtoTipoOperacion As Integer,  _
                    ByVal Original_bTimbrar As Boolean,  _
                    ByVal Original_sObservaciones As String,  _
                    ByVal Original_sCFDI_UUID As String,  _
                    ByVal Original_bCFDI_Exito As Boolean,  _
                    ByVal Original_sCFDI_Error As String,  _
                    ByVal Original_sMoney_Tipo As String,  _
                    ByVal Original_dtMoney_Fecha As Global.System.Nullable(Of Date),  _
                    ByVal Original_dtMoney_Time As Global.System.Nullable(Of Date),  _
                    ByVal Original_sMoney_CveClte As String,  _
                    ByVal Original_dMoney_Subtotal As Global.System.Nullable(Of Double),  _
                    ByVal Original_sMoney_UserName As String,  _
                    ByVal Original_bMoney_Procesado As Boolean,  _
                    ByVal Original_dtMoney_FechaProceso As Global.System.Nullable(Of Date)) As Integer
            If (NumEmp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(NumEmp.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(bShwProc,Boolean)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(bSvrReal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(bFactGlobal,Boolean)
            If (sRutaCer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sRutaCer")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(sRutaCer,String)
            End If
            If (sRutaKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sRutaKey")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(sRutaKey,String)
            End If
            If (sClavePriv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sClavePriv")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(sClavePriv,String)
            End If
            If (sRutaXMLDestino Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sRutaXMLDestino")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(sRutaXMLDestino,String)
            End If
            If (sNombreArchXLM Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sNombreArchXLM")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(sNombreArchXLM,String)
            End If
            If (sRutaLogo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(sRutaLogo,String)
            End If
            If (sRFC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(sRFC,String)
            End If
            If (sUsuario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(sUsuario,String)
            End If
            If (sClave Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(sClave,String)
            End If
            If (tpTipoPac.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(tpTipoPac.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (sSerie Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(sSerie,String)
            End If
            If (lFolio.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(lFolio.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(dtFecha,Date)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(fpFormaPago,Integer)
            If (sMoneda Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sMoneda")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(sMoneda,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(dTipoCambio,Double)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(tcTipoComprobante,Integer)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(mpMetodoPago,Integer)
            If (leLugarExpedicion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("leLugarExpedicion")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(leLugarExpedicion,String)
            End If
            If (sEmRFC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sEmRFC")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(sEmRFC,String)
            End If
            If (sEmNombre Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(sEmNombre,String)
            End If
            If (sEmDirCalle Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(sEmDirCalle,String)
            End If
            If (sEmDirNoExt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(sEmDirNoExt,String)
            End If
            If (sEmDirNoInt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(sEmDirNoInt,String)
            End If
            If (sEmDirColonia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(sEmDirColonia,String)
            End If
            If (sEmDirLocalidad Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(sEmDirLocalidad,String)
            End If
            If (sEmDirReferencia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(sEmDirReferencia,String)
            End If
            If (sEmDirMunicipio Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(sEmDirMunicipio,String)
            End If
            If (sEmDirEstado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(sEmDirEstado,String)
            End If
            If (sEmDirPais Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(sEmDirPais,String)
            End If
            If (sEmDirCP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(sEmDirCP,String)
            End If
            If (sRegistroCC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(sRegistroCC,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(dtFechaRegCC,Date)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(bMuestraDomFiscal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(bEsSucursal,Boolean)
            If (sExpDirCalle Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(sExpDirCalle,String)
            End If
            If (sExpDirNoExt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(sExpDirNoExt,String)
            End If
            If (sExpDirNoInt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(sExpDirNoInt,String)
            End If
            If (sExpDirColonia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(sExpDirColonia,String)
            End If
            If (sExpDirLocalidad Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(sExpDirLocalidad,String)
            End If
            If (sExpDirReferencia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(sExpDirReferencia,String)
            End If
            If (sExpDirMunicipio Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(sExpDirMunicipio,String)
            End If
            If (sExpDirEstado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(sExpDirEstado,String)
            End If
            If (sExpDirPais Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(sExpDirPais,String)
            End If
            If (sExpDirCP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(sExpDirCP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(bMuestraLugarExp,Boolean)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(bExpEnDomEm,Boolean)
            If (sRegimen Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sRegimen")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(sRegimen,String)
            End If
            If (sReRFC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sReRFC")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(sReRFC,String)
            End If
            If (sReNombre Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(sReNombre,String)
            End If
            If (sReDirCalle Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(sReDirCalle,String)
            End If
            If (sReDirNoExt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(sReDirNoExt,String)
            End If
            If (sReDirNoInt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(sReDirNoInt,String)
            End If
            If (sReDirColonia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(sReDirColonia,String)
            End If
            If (sReDirLocalidad Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(sReDirLocalidad,String)
            End If
            If (sReDirReferencia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(sReDirReferencia,String)
            End If
            If (sReDirMunicipio Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(sReDirMunicipio,String)
            End If
            If (sReDirEstado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(sReDirEstado,String)
            End If
            If (sReDirPais Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(sReDirPais,String)
            End If
            If (sReDirCP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(sReDirCP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(usUsoCFDI,Integer)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(bMuestraDom,Boolean)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(dtoTipoOperacion,Integer)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(bTimbrar,Boolean)
            If (sObservaciones Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(sObservaciones,String)
            End If
            If (sCFDI_UUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(sCFDI_UUID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(bCFDI_Exito,Boolean)
            If (sCFDI_Error Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(sCFDI_Error,String)
            End If
            If (sCFDI_Msj Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(sCFDI_Msj,String)
            End If
            If (sMoney_Tipo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(sMoney_Tipo,String)
            End If
            If (dtMoney_Fecha.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(dtMoney_Fecha.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (dtMoney_Time.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(dtMoney_Time.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (sMoney_CveClte Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(sMoney_CveClte,String)
            End If
            If (dMoney_Subtotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(dMoney_Subtotal.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (sMoney_UserName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(sMoney_UserName,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(bMoney_Procesado,Boolean)
            If (dtMoney_FechaProceso.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(dtMoney_FechaProceso.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_NumEmp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_NumEmp.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_bShwProc,Boolean)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_bSvrReal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_bFactGlobal,Boolean)
            If (Original_sRutaCer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sRutaCer")
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_sRutaCer,String)
            End If
            If (Original_sRutaKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sRutaKey")
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_sRutaKey,String)
            End If
            If (Original_sClavePriv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sClavePriv")
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_sClavePriv,String)
            End If
            If (Original_sRutaXMLDestino Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sRutaXMLDestino")
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_sRutaXMLDestino,String)
            End If
            If (Original_sNombreArchXLM Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sNombreArchXLM")
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_sNombreArchXLM,String)
            End If
            If (Original_sRutaLogo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_sRutaLogo,String)
            End If
            If (Original_sRFC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_sRFC,String)
            End If
            If (Original_sUsuario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_sUsuario,String)
            End If
            If (Original_sClave Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_sClave,String)
            End If
            If (Original_tpTipoPac.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_tpTipoPac.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_sSerie Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_sSerie,String)
            End If
            If (Original_lFolio.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_lFolio.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_dtFecha,Date)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_fpFormaPago,Integer)
            If (Original_sMoneda Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sMoneda")
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_sMoneda,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_dTipoCambio,Double)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_tcTipoComprobante,Integer)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_mpMetodoPago,Integer)
            If (Original_leLugarExpedicion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_leLugarExpedicion")
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_leLugarExpedicion,String)
            End If
            If (Original_sEmRFC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sEmRFC")
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_sEmRFC,String)
            End If
            If (Original_sEmNombre Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_sEmNombre,String)
            End If
            If (Original_sEmDirCalle Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_sEmDirCalle,String)
            End If
            If (Original_sEmDirNoExt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_sEmDirNoExt,String)
            End If
            If (Original_sEmDirNoInt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_sEmDirNoInt,String)
            End If
            If (Original_sEmDirColonia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_sEmDirColonia,String)
            End If
            If (Original_sEmDirLocalidad Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_sEmDirLocalidad,String)
            End If
            If (Original_sEmDirReferencia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_sEmDirReferencia,String)
            End If
            If (Original_sEmDirMunicipio Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_sEmDirMunicipio,String)
            End If
            If (Original_sEmDirEstado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_sEmDirEstado,String)
            End If
            If (Original_sEmDirPais Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_sEmDirPais,String)
            End If
            If (Original_sEmDirCP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_sEmDirCP,String)
            End If
            If (Original_sRegistroCC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_sRegistroCC,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_dtFechaRegCC,Date)
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_bMuestraDomFiscal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_bEsSucursal,Boolean)
            If (Original_sExpDirCalle Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_sExpDirCalle,String)
            End If
            If (Original_sExpDirNoExt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_sExpDirNoExt,String)
            End If
            If (Original_sExpDirNoInt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_sExpDirNoInt,String)
            End If
            If (Original_sExpDirColonia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_sExpDirColonia,String)
            End If
            If (Original_sExpDirLocalidad Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_sExpDirLocalidad,String)
            End If
            If (Original_sExpDirReferencia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_sExpDirReferencia,String)
            End If
            If (Original_sExpDirMunicipio Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_sExpDirMunicipio,String)
            End If
            If (Original_sExpDirEstado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_sExpDirEstado,String)
            End If
            If (Original_sExpDirPais Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_sExpDirPais,String)
            End If
            If (Original_sExpDirCP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_sExpDirCP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_bMuestraLugarExp,Boolean)
            Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_bExpEnDomEm,Boolean)
            If (Original_sRegimen Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sRegimen")
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_sRegimen,String)
            End If
            If (Original_sReRFC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sReRFC")
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_sReRFC,String)
            End If
            If (Original_sReNombre Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_sReNombre,String)
            End If
            If (Original_sReDirCalle Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_sReDirCalle,String)
            End If
            If (Original_sReDirNoExt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_sReDirNoExt,String)
            End If
            If (Original_sReDirNoInt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_sReDirNoInt,String)
            End If
            If (Original_sReDirColonia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_sReDirColonia,String)
            End If
            If (Original_sReDirLocalidad Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_sReDirLocalidad,String)
            End If
            If (Original_sReDirReferencia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_sReDirReferencia,String)
            End If
            If (Original_sReDirMunicipio Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_sReDirMunicipio,String)
            End If
            If (Original_sReDirEstado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_sReDirEstado,String)
            End If
            If (Original_sReDirPais Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_sReDirPais,String)
            End If
            If (Original_sReDirCP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_sReDirCP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_usUsoCFDI,Integer)
            Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_bMuestraDom,Boolean)
            Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_dtoTipoOperacion,Integer)
            Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_bTimbrar,Boolean)
            If (Original_sObservaciones Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_sObservaciones,String)
            End If
            If (Original_sCFDI_UUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_sCFDI_UUID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_bCFDI_Exito,Boolean)
            If (Original_sCFDI_Error Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_sCFDI_Error,String)
            End If
            If (Original_sMoney_Tipo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_sMoney_Tipo,String)
            End If
            If (Original_dtMoney_Fecha.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_dtMoney_Fecha.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            End If
            If (Original_dtMoney_Time.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_dtMoney_Time.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            End If
            If (Original_sMoney_CveClte Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_sMoney_CveClte,String)
            End If
            If (Original_dMoney_Subtotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_dMoney_Subtotal.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
            End If
            If (Original_sMoney_UserName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_sMoney_UserName,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(236).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_bMoney_Procesado,Boolean)
            If (Original_dtMoney_FechaProceso.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_dtMoney_FechaProceso.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
