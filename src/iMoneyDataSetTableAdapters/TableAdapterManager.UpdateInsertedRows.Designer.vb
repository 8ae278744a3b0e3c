Option Strict Off
Option Explicit On

Namespace iMoneyDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As iMoneyDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._tCiudadTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tCiudad.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tCiudadTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tUnidadesTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tUnidades.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tUnidadesTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tTmpECClteTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tTmpECClte.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tTmpECClteTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tTiposIdTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tTiposId.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tTiposIdTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tTiposDoctoTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tTiposDocto.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tTiposDoctoTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tTiposTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tTipos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tTiposTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tTempQuantumTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tTempQuantum.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tTempQuantumTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tTempQeQTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tTempQeQ.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tTempQeQTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tTempPosicionTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tTempPosicion.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tTempPosicionTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tTempOrdTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tTempOrd.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tTempOrdTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tUsrDetecBloqTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tUsrDetecBloq.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tUsrDetecBloqTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tTempNombresCompTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tTempNombresComp.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tTempNombresCompTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tTempMonTotTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tTempMonTot.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tTempMonTotTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tTempFotoTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tTempFoto.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tTempFotoTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tTempExistTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tTempExist.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tTempExistTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tTempECCompanyTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tTempECCompany.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tTempECCompanyTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tTempCotizTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tTempCotiz.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tTempCotizTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tTelefonosTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tTelefonos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tTelefonosTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tStrucFactTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tStrucFact.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tStrucFactTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tSociosTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tSocios.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tSociosTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tSistemaTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tSistema.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tSistemaTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tTempMovtosTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tTempMovtos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tTempMovtosTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tServiciosTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tServicios.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tServiciosTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tSectorTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tSector.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tSectorTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tSalCltesTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tSalCltes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tSalCltesTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tMsgInternoTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tMsgInterno.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tMsgInternoTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tMovtosTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tMovtos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tMovtosTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tMensajeTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tMensaje.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tMensajeTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tMedReciTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tMedReci.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tMedReciTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tMatrizRiesgoTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tMatrizRiesgo.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tMatrizRiesgoTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tIngEgrCltesTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tIngEgrCltes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tIngEgrCltesTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tInEgCompanyTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tInEgCompany.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tInEgCompanyTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tImgEmpeTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tImgEmpe.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tImgEmpeTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tImagenesTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tImagenes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tImagenesTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tNivelAlertaOpsTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tNivelAlertaOps.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tNivelAlertaOpsTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tIdentificacionesTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tIdentificaciones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tIdentificacionesTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tEstadosTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tEstados.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tEstadosTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tEmpsTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tEmps.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tEmpsTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tEmpresaTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tEmpresa.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tEmpresaTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tEmpenosTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tEmpenos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tEmpenosTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tDummyExistTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tDummyExist.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tDummyExistTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tDotsRetsTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tDotsRets.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tDotsRetsTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tDomiciliosTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tDomicilios.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tDomiciliosTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tDivisasTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tDivisas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tDivisasTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tClienteTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tCliente.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tClienteTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tGruposTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tGrupos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tGruposTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tSalCompayTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tSalCompay.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tSalCompayTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tNivelesTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tNiveles.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tNivelesTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tNoEnvSQLTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tNoEnvSQL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tNoEnvSQLTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tRemEmpeTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tRemEmpe.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tRemEmpeTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tRematesTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tRemates.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tRematesTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tRelTiposTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tRelTipos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tRelTiposTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tRelevanTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tRelevan.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tRelevanTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tRelCltesTempTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tRelCltesTemp.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tRelCltesTempTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tRelCltesPersTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tRelCltesPers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tRelCltesPersTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tRelCltesTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tRelCltes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tRelCltesTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tProdsTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tProds.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tProdsTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tProcesTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tProces.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tProcesTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tNivRiesgoTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tNivRiesgo.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tNivRiesgoTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tPosicionTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tPosicion.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tPosicionTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tPersonasTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tPersonas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tPersonasTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tPartidasEmpenoTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tPartidasEmpeno.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tPartidasEmpenoTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tPartFacturaTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tPartFactura.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tPartFacturaTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tPaisesTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tPaises.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tPaisesTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tPagEmpeTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tPagEmpe.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tPagEmpeTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tPagCheqNegTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tPagCheqNeg.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tPagCheqNegTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tPagaresTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tPagares.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tPagaresTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tOrdMovsTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tOrdMovs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tOrdMovsTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tOrdenesTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tOrdenes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tOrdenesTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            If (Not (Me._tPolizasTableAdapter) Is Nothing) Then
                Dim inserted() As Global.System.Data.DataRow = dataSet.tPolizas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (inserted) Is Nothing)  _
                            AndAlso (0 < inserted.Length)) Then
                    result = (result + Me._tPolizasTableAdapter.Update(inserted))
                    allAddedRows.AddRange(inserted)
                End If
            End If
            Return result
        End Function
    End Class
End Namespace
