Option Strict Off
Option Explicit On

Namespace iMoneyDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As iMoneyDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._tCiudadTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tCiudadTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tClienteTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tClienteTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tDivisasTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tDivisasTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tDomiciliosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tDomiciliosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tDotsRetsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tDotsRetsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tDummyExistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tDummyExistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tEmpenosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tEmpenosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tEmpresaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tEmpresaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tEmpsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tEmpsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tEstadosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tEstadosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tGruposTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tGruposTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tIdentificacionesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tIdentificacionesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tImagenesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tImagenesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tImgEmpeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tImgEmpeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tInEgCompanyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tInEgCompanyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tIngEgrCltesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tIngEgrCltesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tMatrizRiesgoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tMatrizRiesgoTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tMedReciTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tMedReciTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tMensajeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tMensajeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tMovtosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tMovtosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tMsgInternoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tMsgInternoTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tNivelAlertaOpsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tNivelAlertaOpsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tNivelesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tNivelesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tNivRiesgoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tNivRiesgoTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tNoEnvSQLTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tNoEnvSQLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tOrdenesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tOrdenesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tOrdMovsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tOrdMovsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tPagaresTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tPagaresTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tPagCheqNegTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tPagCheqNegTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tPagEmpeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tPagEmpeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tPaisesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tPaisesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tPartFacturaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tPartFacturaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tPartidasEmpenoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tPartidasEmpenoTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tPersonasTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tPersonasTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tPolizasTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tPolizasTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tPosicionTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tPosicionTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tProcesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tProcesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tProdsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tProdsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tRelCltesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tRelCltesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tRelCltesPersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tRelCltesPersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tRelCltesTempTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tRelCltesTempTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tRelevanTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tRelevanTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tRelTiposTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tRelTiposTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tRematesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tRematesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tRemEmpeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tRemEmpeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tSalCltesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tSalCltesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tSalCompayTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tSalCompayTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tSectorTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tSectorTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tServiciosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tServiciosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tSistemaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tSistemaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tSociosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tSociosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tStrucFactTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tStrucFactTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tTelefonosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tTelefonosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tTempCotizTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tTempCotizTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tTempECCompanyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tTempECCompanyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tTempExistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tTempExistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tTempFotoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tTempFotoTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tTempMonTotTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tTempMonTotTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tTempMovtosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tTempMovtosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tTempNombresCompTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tTempNombresCompTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tTempOrdTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tTempOrdTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tTempPosicionTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tTempPosicionTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tTempQeQTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tTempQeQTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tTempQuantumTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tTempQuantumTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tTiposTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tTiposTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tTiposDoctoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tTiposDoctoTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tTiposIdTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tTiposIdTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tTmpECClteTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tTmpECClteTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tUnidadesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tUnidadesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            If ((Not (Me._tUsrDetecBloqTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tUsrDetecBloqTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma "& _ 
                        "cadena de conexión.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager no contiene información de conexión. Establezca cada propiedad "& _ 
                        "TableAdapterManager TableAdapter en una instancia TableAdapter válida.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("La transacción no puede comenzar. La conexión de datos actual no es compatible con la"& _ 
                        "s transacciones o el estado actual no permite que comience la transacción."& _ 
                        "")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                If (Not (Me._tCiudadTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tCiudadTableAdapter, Me._tCiudadTableAdapter.Connection)
                    Me._tCiudadTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tCiudadTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tCiudadTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tCiudadTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tCiudadTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tClienteTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tClienteTableAdapter, Me._tClienteTableAdapter.Connection)
                    Me._tClienteTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tClienteTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tClienteTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tClienteTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tClienteTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tDivisasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tDivisasTableAdapter, Me._tDivisasTableAdapter.Connection)
                    Me._tDivisasTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tDivisasTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tDivisasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tDivisasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tDivisasTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tDomiciliosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tDomiciliosTableAdapter, Me._tDomiciliosTableAdapter.Connection)
                    Me._tDomiciliosTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tDomiciliosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tDomiciliosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tDomiciliosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tDomiciliosTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tDotsRetsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tDotsRetsTableAdapter, Me._tDotsRetsTableAdapter.Connection)
                    Me._tDotsRetsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tDotsRetsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tDotsRetsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tDotsRetsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tDotsRetsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tDummyExistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tDummyExistTableAdapter, Me._tDummyExistTableAdapter.Connection)
                    Me._tDummyExistTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tDummyExistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tDummyExistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tDummyExistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tDummyExistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tEmpenosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tEmpenosTableAdapter, Me._tEmpenosTableAdapter.Connection)
                    Me._tEmpenosTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tEmpenosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tEmpenosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tEmpenosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tEmpenosTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tEmpresaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tEmpresaTableAdapter, Me._tEmpresaTableAdapter.Connection)
                    Me._tEmpresaTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tEmpresaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tEmpresaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tEmpresaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tEmpresaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tEmpsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tEmpsTableAdapter, Me._tEmpsTableAdapter.Connection)
                    Me._tEmpsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tEmpsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tEmpsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tEmpsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tEmpsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tEstadosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tEstadosTableAdapter, Me._tEstadosTableAdapter.Connection)
                    Me._tEstadosTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tEstadosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tEstadosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tEstadosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tEstadosTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tGruposTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tGruposTableAdapter, Me._tGruposTableAdapter.Connection)
                    Me._tGruposTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tGruposTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tGruposTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tGruposTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tGruposTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tIdentificacionesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tIdentificacionesTableAdapter, Me._tIdentificacionesTableAdapter.Connection)
                    Me._tIdentificacionesTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tIdentificacionesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tIdentificacionesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tIdentificacionesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tIdentificacionesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tImagenesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tImagenesTableAdapter, Me._tImagenesTableAdapter.Connection)
                    Me._tImagenesTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tImagenesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tImagenesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tImagenesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tImagenesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tImgEmpeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tImgEmpeTableAdapter, Me._tImgEmpeTableAdapter.Connection)
                    Me._tImgEmpeTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tImgEmpeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tImgEmpeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tImgEmpeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tImgEmpeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tInEgCompanyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tInEgCompanyTableAdapter, Me._tInEgCompanyTableAdapter.Connection)
                    Me._tInEgCompanyTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tInEgCompanyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tInEgCompanyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tInEgCompanyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tInEgCompanyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tIngEgrCltesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tIngEgrCltesTableAdapter, Me._tIngEgrCltesTableAdapter.Connection)
                    Me._tIngEgrCltesTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tIngEgrCltesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tIngEgrCltesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tIngEgrCltesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tIngEgrCltesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tMatrizRiesgoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tMatrizRiesgoTableAdapter, Me._tMatrizRiesgoTableAdapter.Connection)
                    Me._tMatrizRiesgoTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tMatrizRiesgoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tMatrizRiesgoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tMatrizRiesgoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tMatrizRiesgoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tMedReciTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tMedReciTableAdapter, Me._tMedReciTableAdapter.Connection)
                    Me._tMedReciTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tMedReciTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tMedReciTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tMedReciTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tMedReciTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tMensajeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tMensajeTableAdapter, Me._tMensajeTableAdapter.Connection)
                    Me._tMensajeTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tMensajeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tMensajeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tMensajeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tMensajeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tMovtosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tMovtosTableAdapter, Me._tMovtosTableAdapter.Connection)
                    Me._tMovtosTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tMovtosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tMovtosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tMovtosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tMovtosTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tMsgInternoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tMsgInternoTableAdapter, Me._tMsgInternoTableAdapter.Connection)
                    Me._tMsgInternoTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tMsgInternoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tMsgInternoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tMsgInternoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tMsgInternoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tNivelAlertaOpsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tNivelAlertaOpsTableAdapter, Me._tNivelAlertaOpsTableAdapter.Connection)
                    Me._tNivelAlertaOpsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tNivelAlertaOpsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tNivelAlertaOpsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tNivelAlertaOpsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tNivelAlertaOpsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tNivelesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tNivelesTableAdapter, Me._tNivelesTableAdapter.Connection)
                    Me._tNivelesTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tNivelesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tNivelesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tNivelesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tNivelesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tNivRiesgoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tNivRiesgoTableAdapter, Me._tNivRiesgoTableAdapter.Connection)
                    Me._tNivRiesgoTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tNivRiesgoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tNivRiesgoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tNivRiesgoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tNivRiesgoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tNoEnvSQLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tNoEnvSQLTableAdapter, Me._tNoEnvSQLTableAdapter.Connection)
                    Me._tNoEnvSQLTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tNoEnvSQLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tNoEnvSQLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tNoEnvSQLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tNoEnvSQLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tOrdenesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tOrdenesTableAdapter, Me._tOrdenesTableAdapter.Connection)
                    Me._tOrdenesTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tOrdenesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tOrdenesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tOrdenesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tOrdenesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tOrdMovsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tOrdMovsTableAdapter, Me._tOrdMovsTableAdapter.Connection)
                    Me._tOrdMovsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tOrdMovsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tOrdMovsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tOrdMovsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tOrdMovsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tPagaresTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tPagaresTableAdapter, Me._tPagaresTableAdapter.Connection)
                    Me._tPagaresTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tPagaresTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tPagaresTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tPagaresTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tPagaresTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tPagCheqNegTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tPagCheqNegTableAdapter, Me._tPagCheqNegTableAdapter.Connection)
                    Me._tPagCheqNegTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tPagCheqNegTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tPagCheqNegTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tPagCheqNegTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tPagCheqNegTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tPagEmpeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tPagEmpeTableAdapter, Me._tPagEmpeTableAdapter.Connection)
                    Me._tPagEmpeTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tPagEmpeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tPagEmpeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tPagEmpeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tPagEmpeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tPaisesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tPaisesTableAdapter, Me._tPaisesTableAdapter.Connection)
                    Me._tPaisesTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tPaisesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tPaisesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tPaisesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tPaisesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tPartFacturaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tPartFacturaTableAdapter, Me._tPartFacturaTableAdapter.Connection)
                    Me._tPartFacturaTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tPartFacturaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tPartFacturaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tPartFacturaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tPartFacturaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tPartidasEmpenoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tPartidasEmpenoTableAdapter, Me._tPartidasEmpenoTableAdapter.Connection)
                    Me._tPartidasEmpenoTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tPartidasEmpenoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tPartidasEmpenoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tPartidasEmpenoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tPartidasEmpenoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tPersonasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tPersonasTableAdapter, Me._tPersonasTableAdapter.Connection)
                    Me._tPersonasTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tPersonasTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tPersonasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tPersonasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tPersonasTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tPolizasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tPolizasTableAdapter, Me._tPolizasTableAdapter.Connection)
                    Me._tPolizasTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tPolizasTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tPolizasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tPolizasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tPolizasTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tPosicionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tPosicionTableAdapter, Me._tPosicionTableAdapter.Connection)
                    Me._tPosicionTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tPosicionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tPosicionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tPosicionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tPosicionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tProcesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tProcesTableAdapter, Me._tProcesTableAdapter.Connection)
                    Me._tProcesTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tProcesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tProcesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tProcesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tProcesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tProdsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tProdsTableAdapter, Me._tProdsTableAdapter.Connection)
                    Me._tProdsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tProdsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tProdsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tProdsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tProdsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tRelCltesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tRelCltesTableAdapter, Me._tRelCltesTableAdapter.Connection)
                    Me._tRelCltesTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tRelCltesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tRelCltesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tRelCltesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tRelCltesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tRelCltesPersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tRelCltesPersTableAdapter, Me._tRelCltesPersTableAdapter.Connection)
                    Me._tRelCltesPersTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tRelCltesPersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tRelCltesPersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tRelCltesPersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tRelCltesPersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tRelCltesTempTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tRelCltesTempTableAdapter, Me._tRelCltesTempTableAdapter.Connection)
                    Me._tRelCltesTempTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tRelCltesTempTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tRelCltesTempTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tRelCltesTempTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tRelCltesTempTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tRelevanTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tRelevanTableAdapter, Me._tRelevanTableAdapter.Connection)
                    Me._tRelevanTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tRelevanTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tRelevanTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tRelevanTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tRelevanTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tRelTiposTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tRelTiposTableAdapter, Me._tRelTiposTableAdapter.Connection)
                    Me._tRelTiposTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tRelTiposTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tRelTiposTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tRelTiposTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tRelTiposTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tRematesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tRematesTableAdapter, Me._tRematesTableAdapter.Connection)
                    Me._tRematesTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tRematesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tRematesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tRematesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tRematesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tRemEmpeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tRemEmpeTableAdapter, Me._tRemEmpeTableAdapter.Connection)
                    Me._tRemEmpeTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tRemEmpeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tRemEmpeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tRemEmpeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tRemEmpeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tSalCltesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tSalCltesTableAdapter, Me._tSalCltesTableAdapter.Connection)
                    Me._tSalCltesTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tSalCltesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tSalCltesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tSalCltesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tSalCltesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tSalCompayTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tSalCompayTableAdapter, Me._tSalCompayTableAdapter.Connection)
                    Me._tSalCompayTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tSalCompayTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tSalCompayTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tSalCompayTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tSalCompayTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tSectorTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tSectorTableAdapter, Me._tSectorTableAdapter.Connection)
                    Me._tSectorTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tSectorTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tSectorTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tSectorTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tSectorTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tServiciosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tServiciosTableAdapter, Me._tServiciosTableAdapter.Connection)
                    Me._tServiciosTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tServiciosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tServiciosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tServiciosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tServiciosTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tSistemaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tSistemaTableAdapter, Me._tSistemaTableAdapter.Connection)
                    Me._tSistemaTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tSistemaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tSistemaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tSistemaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tSistemaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tSociosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tSociosTableAdapter, Me._tSociosTableAdapter.Connection)
                    Me._tSociosTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tSociosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tSociosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tSociosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tSociosTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tStrucFactTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tStrucFactTableAdapter, Me._tStrucFactTableAdapter.Connection)
                    Me._tStrucFactTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tStrucFactTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tStrucFactTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tStrucFactTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tStrucFactTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tTelefonosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tTelefonosTableAdapter, Me._tTelefonosTableAdapter.Connection)
                    Me._tTelefonosTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tTelefonosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tTelefonosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tTelefonosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tTelefonosTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tTempCotizTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tTempCotizTableAdapter, Me._tTempCotizTableAdapter.Connection)
                    Me._tTempCotizTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempCotizTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tTempCotizTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tTempCotizTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tTempCotizTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tTempECCompanyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tTempECCompanyTableAdapter, Me._tTempECCompanyTableAdapter.Connection)
                    Me._tTempECCompanyTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempECCompanyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tTempECCompanyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tTempECCompanyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tTempECCompanyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tTempExistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tTempExistTableAdapter, Me._tTempExistTableAdapter.Connection)
                    Me._tTempExistTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempExistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tTempExistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tTempExistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tTempExistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tTempFotoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tTempFotoTableAdapter, Me._tTempFotoTableAdapter.Connection)
                    Me._tTempFotoTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempFotoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tTempFotoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tTempFotoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tTempFotoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tTempMonTotTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tTempMonTotTableAdapter, Me._tTempMonTotTableAdapter.Connection)
                    Me._tTempMonTotTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempMonTotTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tTempMonTotTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tTempMonTotTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tTempMonTotTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tTempMovtosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tTempMovtosTableAdapter, Me._tTempMovtosTableAdapter.Connection)
                    Me._tTempMovtosTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempMovtosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tTempMovtosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tTempMovtosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tTempMovtosTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tTempNombresCompTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tTempNombresCompTableAdapter, Me._tTempNombresCompTableAdapter.Connection)
                    Me._tTempNombresCompTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempNombresCompTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tTempNombresCompTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tTempNombresCompTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tTempNombresCompTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tTempOrdTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tTempOrdTableAdapter, Me._tTempOrdTableAdapter.Connection)
                    Me._tTempOrdTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempOrdTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tTempOrdTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tTempOrdTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tTempOrdTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tTempPosicionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tTempPosicionTableAdapter, Me._tTempPosicionTableAdapter.Connection)
                    Me._tTempPosicionTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempPosicionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tTempPosicionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tTempPosicionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tTempPosicionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tTempQeQTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tTempQeQTableAdapter, Me._tTempQeQTableAdapter.Connection)
                    Me._tTempQeQTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempQeQTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tTempQeQTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tTempQeQTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tTempQeQTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tTempQuantumTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tTempQuantumTableAdapter, Me._tTempQuantumTableAdapter.Connection)
                    Me._tTempQuantumTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempQuantumTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tTempQuantumTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tTempQuantumTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tTempQuantumTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tTiposTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tTiposTableAdapter, Me._tTiposTableAdapter.Connection)
                    Me._tTiposTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tTiposTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tTiposTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tTiposTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tTiposTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tTiposDoctoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tTiposDoctoTableAdapter, Me._tTiposDoctoTableAdapter.Connection)
                    Me._tTiposDoctoTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tTiposDoctoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tTiposDoctoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tTiposDoctoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tTiposDoctoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tTiposIdTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tTiposIdTableAdapter, Me._tTiposIdTableAdapter.Connection)
                    Me._tTiposIdTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tTiposIdTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tTiposIdTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tTiposIdTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tTiposIdTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tTmpECClteTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tTmpECClteTableAdapter, Me._tTmpECClteTableAdapter.Connection)
                    Me._tTmpECClteTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tTmpECClteTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tTmpECClteTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tTmpECClteTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tTmpECClteTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tUnidadesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tUnidadesTableAdapter, Me._tUnidadesTableAdapter.Connection)
                    Me._tUnidadesTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tUnidadesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tUnidadesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tUnidadesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tUnidadesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tUsrDetecBloqTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tUsrDetecBloqTableAdapter, Me._tUsrDetecBloqTableAdapter.Connection)
                    Me._tUsrDetecBloqTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tUsrDetecBloqTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tUsrDetecBloqTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tUsrDetecBloqTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tUsrDetecBloqTableAdapter.Adapter)
                    End If
                End If
                '---- Perform updates -----------
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '---- Commit updates -----------
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._tCiudadTableAdapter) Is Nothing) Then
                    Me._tCiudadTableAdapter.Connection = CType(revertConnections(Me._tCiudadTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tCiudadTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tClienteTableAdapter) Is Nothing) Then
                    Me._tClienteTableAdapter.Connection = CType(revertConnections(Me._tClienteTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tClienteTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tDivisasTableAdapter) Is Nothing) Then
                    Me._tDivisasTableAdapter.Connection = CType(revertConnections(Me._tDivisasTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tDivisasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tDomiciliosTableAdapter) Is Nothing) Then
                    Me._tDomiciliosTableAdapter.Connection = CType(revertConnections(Me._tDomiciliosTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tDomiciliosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tDotsRetsTableAdapter) Is Nothing) Then
                    Me._tDotsRetsTableAdapter.Connection = CType(revertConnections(Me._tDotsRetsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tDotsRetsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tDummyExistTableAdapter) Is Nothing) Then
                    Me._tDummyExistTableAdapter.Connection = CType(revertConnections(Me._tDummyExistTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tDummyExistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tEmpenosTableAdapter) Is Nothing) Then
                    Me._tEmpenosTableAdapter.Connection = CType(revertConnections(Me._tEmpenosTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tEmpenosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tEmpresaTableAdapter) Is Nothing) Then
                    Me._tEmpresaTableAdapter.Connection = CType(revertConnections(Me._tEmpresaTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tEmpresaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tEmpsTableAdapter) Is Nothing) Then
                    Me._tEmpsTableAdapter.Connection = CType(revertConnections(Me._tEmpsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tEmpsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tEstadosTableAdapter) Is Nothing) Then
                    Me._tEstadosTableAdapter.Connection = CType(revertConnections(Me._tEstadosTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tEstadosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tGruposTableAdapter) Is Nothing) Then
                    Me._tGruposTableAdapter.Connection = CType(revertConnections(Me._tGruposTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tGruposTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tIdentificacionesTableAdapter) Is Nothing) Then
                    Me._tIdentificacionesTableAdapter.Connection = CType(revertConnections(Me._tIdentificacionesTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tIdentificacionesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tImagenesTableAdapter) Is Nothing) Then
                    Me._tImagenesTableAdapter.Connection = CType(revertConnections(Me._tImagenesTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tImagenesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tImgEmpeTableAdapter) Is Nothing) Then
                    Me._tImgEmpeTableAdapter.Connection = CType(revertConnections(Me._tImgEmpeTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tImgEmpeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tInEgCompanyTableAdapter) Is Nothing) Then
                    Me._tInEgCompanyTableAdapter.Connection = CType(revertConnections(Me._tInEgCompanyTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tInEgCompanyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tIngEgrCltesTableAdapter) Is Nothing) Then
                    Me._tIngEgrCltesTableAdapter.Connection = CType(revertConnections(Me._tIngEgrCltesTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tIngEgrCltesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tMatrizRiesgoTableAdapter) Is Nothing) Then
                    Me._tMatrizRiesgoTableAdapter.Connection = CType(revertConnections(Me._tMatrizRiesgoTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tMatrizRiesgoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tMedReciTableAdapter) Is Nothing) Then
                    Me._tMedReciTableAdapter.Connection = CType(revertConnections(Me._tMedReciTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tMedReciTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tMensajeTableAdapter) Is Nothing) Then
                    Me._tMensajeTableAdapter.Connection = CType(revertConnections(Me._tMensajeTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tMensajeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tMovtosTableAdapter) Is Nothing) Then
                    Me._tMovtosTableAdapter.Connection = CType(revertConnections(Me._tMovtosTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tMovtosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tMsgInternoTableAdapter) Is Nothing) Then
                    Me._tMsgInternoTableAdapter.Connection = CType(revertConnections(Me._tMsgInternoTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tMsgInternoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tNivelAlertaOpsTableAdapter) Is Nothing) Then
                    Me._tNivelAlertaOpsTableAdapter.Connection = CType(revertConnections(Me._tNivelAlertaOpsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tNivelAlertaOpsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tNivelesTableAdapter) Is Nothing) Then
                    Me._tNivelesTableAdapter.Connection = CType(revertConnections(Me._tNivelesTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tNivelesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tNivRiesgoTableAdapter) Is Nothing) Then
                    Me._tNivRiesgoTableAdapter.Connection = CType(revertConnections(Me._tNivRiesgoTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tNivRiesgoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tNoEnvSQLTableAdapter) Is Nothing) Then
                    Me._tNoEnvSQLTableAdapter.Connection = CType(revertConnections(Me._tNoEnvSQLTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tNoEnvSQLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tOrdenesTableAdapter) Is Nothing) Then
                    Me._tOrdenesTableAdapter.Connection = CType(revertConnections(Me._tOrdenesTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tOrdenesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tOrdMovsTableAdapter) Is Nothing) Then
                    Me._tOrdMovsTableAdapter.Connection = CType(revertConnections(Me._tOrdMovsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tOrdMovsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tPagaresTableAdapter) Is Nothing) Then
                    Me._tPagaresTableAdapter.Connection = CType(revertConnections(Me._tPagaresTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tPagaresTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tPagCheqNegTableAdapter) Is Nothing) Then
                    Me._tPagCheqNegTableAdapter.Connection = CType(revertConnections(Me._tPagCheqNegTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tPagCheqNegTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tPagEmpeTableAdapter) Is Nothing) Then
                    Me._tPagEmpeTableAdapter.Connection = CType(revertConnections(Me._tPagEmpeTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tPagEmpeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tPaisesTableAdapter) Is Nothing) Then
                    Me._tPaisesTableAdapter.Connection = CType(revertConnections(Me._tPaisesTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tPaisesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tPartFacturaTableAdapter) Is Nothing) Then
                    Me._tPartFacturaTableAdapter.Connection = CType(revertConnections(Me._tPartFacturaTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tPartFacturaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tPartidasEmpenoTableAdapter) Is Nothing) Then
                    Me._tPartidasEmpenoTableAdapter.Connection = CType(revertConnections(Me._tPartidasEmpenoTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tPartidasEmpenoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tPersonasTableAdapter) Is Nothing) Then
                    Me._tPersonasTableAdapter.Connection = CType(revertConnections(Me._tPersonasTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tPersonasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tPolizasTableAdapter) Is Nothing) Then
                    Me._tPolizasTableAdapter.Connection = CType(revertConnections(Me._tPolizasTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tPolizasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tPosicionTableAdapter) Is Nothing) Then
                    Me._tPosicionTableAdapter.Connection = CType(revertConnections(Me._tPosicionTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tPosicionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tProcesTableAdapter) Is Nothing) Then
                    Me._tProcesTableAdapter.Connection = CType(revertConnections(Me._tProcesTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tProcesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tProdsTableAdapter) Is Nothing) Then
                    Me._tProdsTableAdapter.Connection = CType(revertConnections(Me._tProdsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tProdsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tRelCltesTableAdapter) Is Nothing) Then
                    Me._tRelCltesTableAdapter.Connection = CType(revertConnections(Me._tRelCltesTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tRelCltesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tRelCltesPersTableAdapter) Is Nothing) Then
                    Me._tRelCltesPersTableAdapter.Connection = CType(revertConnections(Me._tRelCltesPersTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tRelCltesPersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tRelCltesTempTableAdapter) Is Nothing) Then
                    Me._tRelCltesTempTableAdapter.Connection = CType(revertConnections(Me._tRelCltesTempTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tRelCltesTempTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tRelevanTableAdapter) Is Nothing) Then
                    Me._tRelevanTableAdapter.Connection = CType(revertConnections(Me._tRelevanTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tRelevanTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tRelTiposTableAdapter) Is Nothing) Then
                    Me._tRelTiposTableAdapter.Connection = CType(revertConnections(Me._tRelTiposTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tRelTiposTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tRematesTableAdapter) Is Nothing) Then
                    Me._tRematesTableAdapter.Connection = CType(revertConnections(Me._tRematesTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tRematesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tRemEmpeTableAdapter) Is Nothing) Then
                    Me._tRemEmpeTableAdapter.Connection = CType(revertConnections(Me._tRemEmpeTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tRemEmpeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tSalCltesTableAdapter) Is Nothing) Then
                    Me._tSalCltesTableAdapter.Connection = CType(revertConnections(Me._tSalCltesTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tSalCltesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tSalCompayTableAdapter) Is Nothing) Then
                    Me._tSalCompayTableAdapter.Connection = CType(revertConnections(Me._tSalCompayTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tSalCompayTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tSectorTableAdapter) Is Nothing) Then
                    Me._tSectorTableAdapter.Connection = CType(revertConnections(Me._tSectorTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tSectorTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tServiciosTableAdapter) Is Nothing) Then
                    Me._tServiciosTableAdapter.Connection = CType(revertConnections(Me._tServiciosTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tServiciosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tSistemaTableAdapter) Is Nothing) Then
                    Me._tSistemaTableAdapter.Connection = CType(revertConnections(Me._tSistemaTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tSistemaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tSociosTableAdapter) Is Nothing) Then
                    Me._tSociosTableAdapter.Connection = CType(revertConnections(Me._tSociosTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tSociosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tStrucFactTableAdapter) Is Nothing) Then
                    Me._tStrucFactTableAdapter.Connection = CType(revertConnections(Me._tStrucFactTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tStrucFactTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tTelefonosTableAdapter) Is Nothing) Then
                    Me._tTelefonosTableAdapter.Connection = CType(revertConnections(Me._tTelefonosTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tTelefonosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tTempCotizTableAdapter) Is Nothing) Then
                    Me._tTempCotizTableAdapter.Connection = CType(revertConnections(Me._tTempCotizTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempCotizTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tTempECCompanyTableAdapter) Is Nothing) Then
                    Me._tTempECCompanyTableAdapter.Connection = CType(revertConnections(Me._tTempECCompanyTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempECCompanyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tTempExistTableAdapter) Is Nothing) Then
                    Me._tTempExistTableAdapter.Connection = CType(revertConnections(Me._tTempExistTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempExistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tTempFotoTableAdapter) Is Nothing) Then
                    Me._tTempFotoTableAdapter.Connection = CType(revertConnections(Me._tTempFotoTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempFotoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tTempMonTotTableAdapter) Is Nothing) Then
                    Me._tTempMonTotTableAdapter.Connection = CType(revertConnections(Me._tTempMonTotTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempMonTotTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tTempMovtosTableAdapter) Is Nothing) Then
                    Me._tTempMovtosTableAdapter.Connection = CType(revertConnections(Me._tTempMovtosTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempMovtosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tTempNombresCompTableAdapter) Is Nothing) Then
                    Me._tTempNombresCompTableAdapter.Connection = CType(revertConnections(Me._tTempNombresCompTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempNombresCompTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tTempOrdTableAdapter) Is Nothing) Then
                    Me._tTempOrdTableAdapter.Connection = CType(revertConnections(Me._tTempOrdTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempOrdTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tTempPosicionTableAdapter) Is Nothing) Then
                    Me._tTempPosicionTableAdapter.Connection = CType(revertConnections(Me._tTempPosicionTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempPosicionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tTempQeQTableAdapter) Is Nothing) Then
                    Me._tTempQeQTableAdapter.Connection = CType(revertConnections(Me._tTempQeQTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempQeQTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tTempQuantumTableAdapter) Is Nothing) Then
                    Me._tTempQuantumTableAdapter.Connection = CType(revertConnections(Me._tTempQuantumTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tTempQuantumTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tTiposTableAdapter) Is Nothing) Then
                    Me._tTiposTableAdapter.Connection = CType(revertConnections(Me._tTiposTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tTiposTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tTiposDoctoTableAdapter) Is Nothing) Then
                    Me._tTiposDoctoTableAdapter.Connection = CType(revertConnections(Me._tTiposDoctoTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tTiposDoctoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tTiposIdTableAdapter) Is Nothing) Then
                    Me._tTiposIdTableAdapter.Connection = CType(revertConnections(Me._tTiposIdTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tTiposIdTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tTmpECClteTableAdapter) Is Nothing) Then
                    Me._tTmpECClteTableAdapter.Connection = CType(revertConnections(Me._tTmpECClteTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tTmpECClteTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tUnidadesTableAdapter) Is Nothing) Then
                    Me._tUnidadesTableAdapter.Connection = CType(revertConnections(Me._tUnidadesTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tUnidadesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tUsrDetecBloqTableAdapter) Is Nothing) Then
                    Me._tUsrDetecBloqTableAdapter.Connection = CType(revertConnections(Me._tUsrDetecBloqTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tUsrDetecBloqTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
    End Class
End Namespace
