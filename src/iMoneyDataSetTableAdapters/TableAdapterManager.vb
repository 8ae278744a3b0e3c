Option Strict Off
Option Explicit On


Namespace iMoneyDataSetTableAdapters
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Each adapter field stays Nothing until it is assigned, and the two properties below read
        ''' these fields directly. Both properties list the fields in the same order as they are
        ''' declared here. In Connection that order is also the priority order: the first listed
        ''' adapter that holds a connection supplies it. An adapter field added without a matching
        ''' block in both properties is left out of the fallback search and out of the count, and
        ''' nothing reports the omission.
        ''' </summary>
        Private _tCiudadTableAdapter As tCiudadTableAdapter
        ''' <summary>
        ''' Second field, and second in both the connection search and the count. If both this field
        ''' and _tCiudadTableAdapter hold connections, Connection returns the one from
        ''' _tCiudadTableAdapter, because that field is checked first.
        ''' </summary>
        Private _tClienteTableAdapter As tClienteTableAdapter
        Private _tDivisasTableAdapter As tDivisasTableAdapter
        Private _tDomiciliosTableAdapter As tDomiciliosTableAdapter
        Private _tDotsRetsTableAdapter As tDotsRetsTableAdapter
        ''' <summary>
        ''' Sixth field. Its connection can be reported only when the five adapters declared above
        ''' it are unassigned or hold no connection, and no connection was set explicitly.
        ''' </summary>
        Private _tDummyExistTableAdapter As tDummyExistTableAdapter
        Private _tEmpenosTableAdapter As tEmpenosTableAdapter
        Private _tEmpresaTableAdapter As tEmpresaTableAdapter
        ''' <summary>
        ''' Ninth field. Its block in each property is also ninth, so the search order and the count
        ''' order both follow the declarations.
        ''' </summary>
        Private _tEmpsTableAdapter As tEmpsTableAdapter
        Private _tEstadosTableAdapter As tEstadosTableAdapter
        Private _tGruposTableAdapter As tGruposTableAdapter
        Private _tIdentificacionesTableAdapter As tIdentificacionesTableAdapter
        ''' <summary>
        ''' Thirteenth field. Neither property assigns it. Both only read it, so its value is
        ''' whatever was last assigned to it elsewhere.
        ''' </summary>
        Private _tImagenesTableAdapter As tImagenesTableAdapter
        Private _tImgEmpeTableAdapter As tImgEmpeTableAdapter
        Private _tInEgCompanyTableAdapter As tInEgCompanyTableAdapter
        Private _tIngEgrCltesTableAdapter As tIngEgrCltesTableAdapter
        Private _tMatrizRiesgoTableAdapter As tMatrizRiesgoTableAdapter
        Private _tMedReciTableAdapter As tMedReciTableAdapter
        Private _tMensajeTableAdapter As tMensajeTableAdapter
        ''' <summary>
        ''' Twentieth field. The counting property adds one for it whenever the reference is set,
        ''' whether or not the adapter has a connection.
        ''' </summary>
        Private _tMovtosTableAdapter As tMovtosTableAdapter
        Private _tMsgInternoTableAdapter As tMsgInternoTableAdapter
        Private _tNivelAlertaOpsTableAdapter As tNivelAlertaOpsTableAdapter
        Private _tNivelesTableAdapter As tNivelesTableAdapter
        ''' <summary>
        ''' Twenty-fourth field. The two properties use an adapter of any of these types only
        ''' through its reference and its Connection property. They touch no other member.
        ''' </summary>
        Private _tNivRiesgoTableAdapter As tNivRiesgoTableAdapter
        Private _tNoEnvSQLTableAdapter As tNoEnvSQLTableAdapter
        Private _tOrdenesTableAdapter As tOrdenesTableAdapter
        Private _tOrdMovsTableAdapter As tOrdMovsTableAdapter
        ''' <summary>
        ''' Twenty-eighth field. Assigning it never changes _connection. It affects the result of
        ''' Connection only while _connection is Nothing and no earlier adapter supplies a
        ''' connection.
        ''' </summary>
        Private _tPagaresTableAdapter As tPagaresTableAdapter
        Private _tPagCheqNegTableAdapter As tPagCheqNegTableAdapter
        Private _tPagEmpeTableAdapter As tPagEmpeTableAdapter
        Private _tPaisesTableAdapter As tPaisesTableAdapter
        Private _tPartFacturaTableAdapter As tPartFacturaTableAdapter
        Private _tPartidasEmpenoTableAdapter As tPartidasEmpenoTableAdapter
        Private _tPersonasTableAdapter As tPersonasTableAdapter
        ''' <summary>
        ''' Thirty-fifth field, the midpoint of the seventy. A read of Connection that reaches its
        ''' check has already tested thirty-four adapters and found no usable connection.
        ''' </summary>
        Private _tPolizasTableAdapter As tPolizasTableAdapter
        Private _tPosicionTableAdapter As tPosicionTableAdapter
        Private _tProcesTableAdapter As tProcesTableAdapter
        ''' <summary>
        ''' Thirty-eighth field. Its position sets its priority only in Connection. In the count
        ''' every field weighs the same.
        ''' </summary>
        Private _tProdsTableAdapter As tProdsTableAdapter
        Private _tRelCltesTableAdapter As tRelCltesTableAdapter
        Private _tRelCltesPersTableAdapter As tRelCltesPersTableAdapter
        Private _tRelCltesTempTableAdapter As tRelCltesTempTableAdapter
        ''' <summary>
        ''' Forty-second field. Reordering the declarations alone does not change the search. The
        ''' order that matters is the order of the blocks in the Connection getter, which matches
        ''' this list.
        ''' </summary>
        Private _tRelevanTableAdapter As tRelevanTableAdapter
        Private _tRelTiposTableAdapter As tRelTiposTableAdapter
        Private _tRematesTableAdapter As tRematesTableAdapter
        ''' <summary>
        ''' Forty-fifth field. Assigning a different adapter instance replaces the old reference, so
        ''' the old adapter's connection is no longer considered by either property.
        ''' </summary>
        Private _tRemEmpeTableAdapter As tRemEmpeTableAdapter
        Private _tSalCltesTableAdapter As tSalCltesTableAdapter
        Private _tSalCompayTableAdapter As tSalCompayTableAdapter
        Private _tSectorTableAdapter As tSectorTableAdapter
        ''' <summary>
        ''' Forty-ninth field. Its check in Connection costs up to two property reads on this
        ''' adapter, and it is skipped entirely once an earlier source returns.
        ''' </summary>
        Private _tServiciosTableAdapter As tServiciosTableAdapter
        Private _tSistemaTableAdapter As tSistemaTableAdapter
        Private _tSociosTableAdapter As tSociosTableAdapter
        Private _tStrucFactTableAdapter As tStrucFactTableAdapter
        ''' <summary>
        ''' Fifty-third field. If it is set back to Nothing, both properties skip it on their next
        ''' read.
        ''' </summary>
        Private _tTelefonosTableAdapter As tTelefonosTableAdapter
        Private _tTempCotizTableAdapter As tTempCotizTableAdapter
        Private _tTempECCompanyTableAdapter As tTempECCompanyTableAdapter
        ''' <summary>
        ''' Fifty-sixth field. Both properties name each field directly, so deleting a declaration
        ''' like this one without deleting its two blocks stops the code from compiling.
        ''' </summary>
        Private _tTempExistTableAdapter As tTempExistTableAdapter
        Private _tTempFotoTableAdapter As tTempFotoTableAdapter
        Private _tTempMonTotTableAdapter As tTempMonTotTableAdapter
        Private _tTempMovtosTableAdapter As tTempMovtosTableAdapter
        ''' <summary>
        ''' Sixtieth field. Ten fields follow it in declaration order, search order and count order.
        ''' </summary>
        Private _tTempNombresCompTableAdapter As tTempNombresCompTableAdapter
        Private _tTempOrdTableAdapter As tTempOrdTableAdapter
        Private _tTempPosicionTableAdapter As tTempPosicionTableAdapter
        ''' <summary>
        ''' Sixty-third field. With all seventy fields assigned, TableAdapterInstanceCount reads 70
        ''' regardless of which adapters have connections.
        ''' </summary>
        Private _tTempQeQTableAdapter As tTempQeQTableAdapter
        Private _tTempQuantumTableAdapter As tTempQuantumTableAdapter
        Private _tTiposTableAdapter As tTiposTableAdapter
        Private _tTiposDoctoTableAdapter As tTiposDoctoTableAdapter
        ''' <summary>
        ''' Sixty-seventh field. Its connection takes priority only over the three adapters declared
        ''' after it.
        ''' </summary>
        Private _tTiposIdTableAdapter As tTiposIdTableAdapter
        Private _tTmpECClteTableAdapter As tTmpECClteTableAdapter
        Private _tUnidadesTableAdapter As tUnidadesTableAdapter
        ''' <summary>
        ''' Last of the seventy fields. A new field declared after it would be searched last only if
        ''' its Connection block is also placed after the final existing block.
        ''' </summary>
        Private _tUsrDetecBloqTableAdapter As tUsrDetecBloqTableAdapter
        ''' <summary>
        ''' This is the explicitly assigned connection. While it is Nothing, the Connection getter
        ''' searches the adapters instead. Once it is set, it takes precedence over every adapter's
        ''' own connection.
        ''' </summary>
        Private _connection As Global.System.Data.IDbConnection

        ''' <summary>
        ''' Returns the connection in this order: the explicitly set value, then the first adapter
        ''' in field order whose own Connection is not Nothing, then Nothing. A connection found on
        ''' an adapter is not kept, so every read searches again. The result can therefore change as
        ''' adapters are assigned or their connections change. When adapters hold different
        ''' connections, only one is reported, and nothing checks that they agree. Browsable(False)
        ''' hides the property from the Properties window. DebuggerNonUserCode makes the debugger
        ''' step over these accessors when Just My Code is on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                ' This check comes first so that an assigned connection always wins over the
                ' adapters' connections. IsNothing here and Is Nothing below both test the
                ' reference for null.
                If (IsNothing(Me._connection) = False) Then
                    ' The stored connection is returned as it is. Its open or closed state is not
                    ' checked, and none of the seventy adapters is read on this path.
                    Return Me._connection
                End If
                ' Not (x) Is Nothing reads as Not (x Is Nothing), because Is binds tighter than
                ' Not, so it is a plain not-null test. AndAlso short-circuits, so .Connection is
                ' never read on an adapter that is Nothing. Reading it there would throw a
                ' NullReferenceException. An adapter that exists but has no connection is skipped,
                ' and the search goes on instead of returning Nothing. For example, if
                ' _tCiudadTableAdapter is unassigned, _tClienteTableAdapter is assigned with
                ' Connection Nothing, and _tDivisasTableAdapter holds a connection, the getter
                ' returns the connection of _tDivisasTableAdapter. Moving these blocks changes
                ' which connection wins whenever two adapters hold different ones.
                If ((Not (Me._tCiudadTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tCiudadTableAdapter.Connection) Is Nothing)) Then
                    ' The adapter's connection is returned without being stored in _connection.
                    ' The next read therefore starts the search over, beginning with _connection.
                    Return Me._tCiudadTableAdapter.Connection
                End If
                ' This block is reached only when _connection is Nothing and _tCiudadTableAdapter
                ' is unassigned or has no connection. Every later block likewise runs only after
                ' all earlier ones found nothing.
                If ((Not (Me._tClienteTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tClienteTableAdapter.Connection) Is Nothing)) Then
                    ' The adapter's Connection is read a second time for the return, so the value
                    ' returned is whatever that second read gives.
                    Return Me._tClienteTableAdapter.Connection
                End If
                ' Third in the search. With _connection Nothing and the first two adapters lacking
                ' connections, an assigned _tDivisasTableAdapter that holds a connection decides
                ' the result.
                If ((Not (Me._tDivisasTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tDivisasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tDivisasTableAdapter.Connection
                End If
                If ((Not (Me._tDomiciliosTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tDomiciliosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tDomiciliosTableAdapter.Connection
                End If
                If ((Not (Me._tDotsRetsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tDotsRetsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tDotsRetsTableAdapter.Connection
                End If
                ' Sixth check. Any earlier adapter whose Connection getter throws ends the search
                ' with that exception before this point is reached.
                If ((Not (Me._tDummyExistTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tDummyExistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tDummyExistTableAdapter.Connection
                End If
                If ((Not (Me._tEmpenosTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tEmpenosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tEmpenosTableAdapter.Connection
                End If
                ' Eighth check. The test compares references only, so two adapters that hold
                ' distinct connection objects are treated as separate sources, and the earlier one
                ' wins.
                If ((Not (Me._tEmpresaTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tEmpresaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tEmpresaTableAdapter.Connection
                End If
                If ((Not (Me._tEmpsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tEmpsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tEmpsTableAdapter.Connection
                End If
                If ((Not (Me._tEstadosTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tEstadosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tEstadosTableAdapter.Connection
                End If
                ' Eleventh check. For example, if only this adapter and _tPaisesTableAdapter hold
                ' connections, this one is returned, because it is tested twenty checks earlier.
                If ((Not (Me._tGruposTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tGruposTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tGruposTableAdapter.Connection
                End If
                If ((Not (Me._tIdentificacionesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tIdentificacionesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tIdentificacionesTableAdapter.Connection
                End If
                If ((Not (Me._tImagenesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tImagenesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tImagenesTableAdapter.Connection
                End If
                ' Fourteenth check. An adapter assigned with an unopened connection still passes
                ' this test, because only the reference is examined and not its state.
                If ((Not (Me._tImgEmpeTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tImgEmpeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tImgEmpeTableAdapter.Connection
                End If
                If ((Not (Me._tInEgCompanyTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tInEgCompanyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tInEgCompanyTableAdapter.Connection
                End If
                If ((Not (Me._tIngEgrCltesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tIngEgrCltesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tIngEgrCltesTableAdapter.Connection
                End If
                ' Seventeenth check. An adapter assigned here with Connection Nothing counts
                ' toward TableAdapterInstanceCount but adds nothing to this search.
                If ((Not (Me._tMatrizRiesgoTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tMatrizRiesgoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tMatrizRiesgoTableAdapter.Connection
                End If
                If ((Not (Me._tMedReciTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tMedReciTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tMedReciTableAdapter.Connection
                End If
                If ((Not (Me._tMensajeTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tMensajeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tMensajeTableAdapter.Connection
                End If
                If ((Not (Me._tMovtosTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tMovtosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tMovtosTableAdapter.Connection
                End If
                If ((Not (Me._tMsgInternoTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tMsgInternoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tMsgInternoTableAdapter.Connection
                End If
                If ((Not (Me._tNivelAlertaOpsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tNivelAlertaOpsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tNivelAlertaOpsTableAdapter.Connection
                End If
                ' Twenty-third check. The getter keeps no record of which source supplied the
                ' result, so a caller cannot tell whether it came from _connection or from an
                ' adapter such as this one.
                If ((Not (Me._tNivelesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tNivelesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tNivelesTableAdapter.Connection
                End If
                If ((Not (Me._tNivRiesgoTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tNivRiesgoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tNivRiesgoTableAdapter.Connection
                End If
                If ((Not (Me._tNoEnvSQLTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tNoEnvSQLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tNoEnvSQLTableAdapter.Connection
                End If
                ' Twenty-sixth check. Each fall-through costs only the two tests, so the work of a
                ' read grows with the number of adapters tested before a match.
                If ((Not (Me._tOrdenesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tOrdenesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tOrdenesTableAdapter.Connection
                End If
                If ((Not (Me._tOrdMovsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tOrdMovsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tOrdMovsTableAdapter.Connection
                End If
                If ((Not (Me._tPagaresTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tPagaresTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tPagaresTableAdapter.Connection
                End If
                ' Twenty-ninth check. In the worst case, a read that ends here has made
                ' twenty-eight reference tests and up to twenty-eight Connection reads on assigned
                ' adapters without connections.
                If ((Not (Me._tPagCheqNegTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tPagCheqNegTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tPagCheqNegTableAdapter.Connection
                End If
                If ((Not (Me._tPagEmpeTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tPagEmpeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tPagEmpeTableAdapter.Connection
                End If
                If ((Not (Me._tPaisesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tPaisesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tPaisesTableAdapter.Connection
                End If
                ' Thirty-second check. Assigning Nothing through the setter makes a block like
                ' this one reachable again on the next read.
                If ((Not (Me._tPartFacturaTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tPartFacturaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tPartFacturaTableAdapter.Connection
                End If
                If ((Not (Me._tPartidasEmpenoTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tPartidasEmpenoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tPartidasEmpenoTableAdapter.Connection
                End If
                If ((Not (Me._tPersonasTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tPersonasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tPersonasTableAdapter.Connection
                End If
                ' Thirty-fifth check, the halfway point. Every later block uses the same two-part
                ' test, so the same short-circuit rule keeps unassigned adapters from being
                ' dereferenced.
                If ((Not (Me._tPolizasTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tPolizasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tPolizasTableAdapter.Connection
                End If
                If ((Not (Me._tPosicionTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tPosicionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tPosicionTableAdapter.Connection
                End If
                If ((Not (Me._tProcesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tProcesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tProcesTableAdapter.Connection
                End If
                ' Thirty-eighth check. For example, with only this adapter and _tTiposTableAdapter
                ' assigned, both with connections, this one wins because it is tested twenty-seven
                ' checks earlier.
                If ((Not (Me._tProdsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tProdsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tProdsTableAdapter.Connection
                End If
                If ((Not (Me._tRelCltesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tRelCltesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tRelCltesTableAdapter.Connection
                End If
                If ((Not (Me._tRelCltesPersTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tRelCltesPersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tRelCltesPersTableAdapter.Connection
                End If
                ' Forty-first check. Swapping this block with an earlier one changes the result
                ' only when both adapters hold connections and those connections differ.
                If ((Not (Me._tRelCltesTempTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tRelCltesTempTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tRelCltesTempTableAdapter.Connection
                End If
                If ((Not (Me._tRelevanTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tRelevanTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tRelevanTableAdapter.Connection
                End If
                If ((Not (Me._tRelTiposTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tRelTiposTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tRelTiposTableAdapter.Connection
                End If
                ' Forty-fourth check. If this adapter's connection is replaced after a read, the
                ' next read returns the new object, because no earlier result was kept.
                If ((Not (Me._tRematesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tRematesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tRematesTableAdapter.Connection
                End If
                If ((Not (Me._tRemEmpeTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tRemEmpeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tRemEmpeTableAdapter.Connection
                End If
                If ((Not (Me._tSalCltesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tSalCltesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tSalCltesTableAdapter.Connection
                End If
                ' Forty-seventh check. Because nothing is cached, once an earlier adapter gains a
                ' connection, later reads stop before reaching this block, even if this adapter
                ' supplied the previous result.
                If ((Not (Me._tSalCompayTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tSalCompayTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tSalCompayTableAdapter.Connection
                End If
                If ((Not (Me._tSectorTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tSectorTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tSectorTableAdapter.Connection
                End If
                If ((Not (Me._tServiciosTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tServiciosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tServiciosTableAdapter.Connection
                End If
                ' Fiftieth check. When no explicit connection is set, a caller that opens or
                ' closes the returned object acts on the connection held by whichever adapter won,
                ' which may be this one.
                If ((Not (Me._tSistemaTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tSistemaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tSistemaTableAdapter.Connection
                End If
                If ((Not (Me._tSociosTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tSociosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tSociosTableAdapter.Connection
                End If
                If ((Not (Me._tStrucFactTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tStrucFactTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tStrucFactTableAdapter.Connection
                End If
                ' Fifty-third check. If the adapter's Connection property yields a different
                ' object on its second read, the returned value reflects that second read, and it
                ' could be Nothing.
                If ((Not (Me._tTelefonosTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tTelefonosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tTelefonosTableAdapter.Connection
                End If
                If ((Not (Me._tTempCotizTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tTempCotizTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tTempCotizTableAdapter.Connection
                End If
                If ((Not (Me._tTempECCompanyTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tTempECCompanyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tTempECCompanyTableAdapter.Connection
                End If
                ' Fifty-sixth check. Counting this one, fifteen adapter checks remain before the
                ' getter falls back to returning Nothing.
                If ((Not (Me._tTempExistTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tTempExistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tTempExistTableAdapter.Connection
                End If
                If ((Not (Me._tTempFotoTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tTempFotoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tTempFotoTableAdapter.Connection
                End If
                If ((Not (Me._tTempMonTotTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tTempMonTotTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tTempMonTotTableAdapter.Connection
                End If
                ' Fifty-ninth check. This block and eleven more must all fall through before the
                ' final Return Nothing is reached.
                If ((Not (Me._tTempMovtosTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tTempMovtosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tTempMovtosTableAdapter.Connection
                End If
                If ((Not (Me._tTempNombresCompTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tTempNombresCompTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tTempNombresCompTableAdapter.Connection
                End If
                If ((Not (Me._tTempOrdTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tTempOrdTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tTempOrdTableAdapter.Connection
                End If
                ' Sixty-second check. The condition is evaluated left to right, and its right part
                ' runs only when the field is assigned.
                If ((Not (Me._tTempPosicionTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tTempPosicionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tTempPosicionTableAdapter.Connection
                End If
                If ((Not (Me._tTempQeQTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tTempQeQTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tTempQeQTableAdapter.Connection
                End If
                If ((Not (Me._tTempQuantumTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tTempQuantumTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tTempQuantumTableAdapter.Connection
                End If
                ' Sixty-fifth check. Every block returns at once on success, so each read returns
                ' at most one adapter's connection.
                If ((Not (Me._tTiposTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tTiposTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tTiposTableAdapter.Connection
                End If
                If ((Not (Me._tTiposDoctoTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tTiposDoctoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tTiposDoctoTableAdapter.Connection
                End If
                ' Sixty-seventh check. Counting this one, four adapters remain before the getter
                ' returns Nothing.
                If ((Not (Me._tTiposIdTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tTiposIdTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tTiposIdTableAdapter.Connection
                End If
                If ((Not (Me._tTmpECClteTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tTmpECClteTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tTmpECClteTableAdapter.Connection
                End If
                ' Next to last check. When _connection is Nothing and only the last two adapters
                ' hold connections, this one is returned and the final block never runs.
                If ((Not (Me._tUnidadesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tUnidadesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tUnidadesTableAdapter.Connection
                End If
                ' This is the last adapter in the search. Its connection is used only when no
                ' earlier field supplied one and no connection was set explicitly.
                If ((Not (Me._tUsrDetecBloqTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tUsrDetecBloqTableAdapter.Connection) Is Nothing)) Then
                    ' Reaching this return means _connection and all sixty-nine earlier adapters
                    ' yielded nothing usable, so this adapter is the lowest-priority source before
                    ' Nothing.
                    Return Me._tUsrDetecBloqTableAdapter.Connection
                End If
                ' This line is reached when no connection was set and no assigned adapter holds
                ' one. That includes the case where no adapter is assigned at all. Callers of the
                ' getter must be prepared for Nothing.
                Return Nothing
            End Get
            Set(ByVal value As Global.System.Data.IDbConnection)
                ' The setter only stores the value. No adapter's Connection is changed here, so
                ' each adapter keeps whatever connection it already had. As a result, the value
                ' read back can differ from what the adapters actually use. Assigning Nothing
                ' restores the fallback search over the adapters on the next read.
                Me._connection = value
            End Set
        End Property

        ''' <summary>
        ''' Reports how many adapter fields are currently assigned, from 0 up to 70, one for each
        ''' field. Only presence is tested: an adapter whose Connection is Nothing still counts. The
        ''' value is recomputed on every read and never stored. Browsable(False) and
        ''' DebuggerNonUserCode have the same effect here as on Connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                ' The count starts at zero, so a manager with no adapters assigned reports 0
                ' rather than failing. For example, with only _tClienteTableAdapter and
                ' _tEmpenosTableAdapter assigned, the result is 2. Each field adds at most one, so
                ' the total stays within 70 and cannot overflow an Integer.
                Dim count As Integer = 0
                ' This uses the same not-null test as in Connection. Here it checks only the
                ' adapter reference and never its connection.
                If (Not (Me._tCiudadTableAdapter) Is Nothing) Then
                    ' After this step count is 0 or 1, and each following block can raise it by
                    ' one at most.
                    count = (count + 1)
                End If
                ' Second field tested. For example, with only the first two adapters assigned,
                ' count reaches 2 here and no later block changes it.
                If (Not (Me._tClienteTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tDivisasTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Fourth field. The test matches the first half of each condition in Connection,
                ' without its AndAlso part.
                If (Not (Me._tDomiciliosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tDotsRetsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tDummyExistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Seventh field tested. Count is at most 6 before this block and at most 7 after
                ' it.
                If (Not (Me._tEmpenosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tEmpresaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tEmpsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Tenth field. For example, with fields one through ten assigned and none later,
                ' the final result is 10.
                If (Not (Me._tEstadosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tGruposTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tIdentificacionesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Thirteenth field. Unlike in Connection, the order of these blocks has no effect
                ' on the result, because the sum is the same in any order.
                If (Not (Me._tImagenesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tImgEmpeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tInEgCompanyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tIngEgrCltesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Seventeenth field. Within one read, count never goes down: each block either
                ' adds one or leaves it unchanged.
                If (Not (Me._tMatrizRiesgoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tMedReciTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tMensajeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Twentieth field. Each test reads only the field, so an adapter whose Connection
                ' getter would throw is still counted without error.
                If (Not (Me._tMovtosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tMsgInternoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tNivelAlertaOpsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tNivelesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Twenty-fourth field. Because the count reports only presence, a caller that
                ' needs to know whether any adapter can supply a connection must read Connection
                ' instead.
                If (Not (Me._tNivRiesgoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tNoEnvSQLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tOrdenesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tOrdMovsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Twenty-eighth field. If the same adapter instance is assigned to two fields, it
                ' is counted twice, because each field is tested on its own.
                If (Not (Me._tPagaresTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tPagCheqNegTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tPagEmpeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tPaisesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Thirty-second field. Every block uses the same increment pattern, so each new
                ' field needs exactly one more block of this shape.
                If (Not (Me._tPartFacturaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tPartidasEmpenoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tPersonasTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Thirty-fifth field. For example, if every field from the first through this one
                ' is assigned and none after it, the final result is 35.
                If (Not (Me._tPolizasTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tPosicionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tProcesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tProdsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Thirty-ninth field. With one block per field, the largest possible total equals
                ' the number of fields tested.
                If (Not (Me._tRelCltesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tRelCltesPersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tRelCltesTempTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Forty-second field. A value read earlier goes stale as soon as any field is
                ' assigned or cleared, because the total is rebuilt on every read.
                If (Not (Me._tRelevanTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tRelTiposTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tRematesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tRemEmpeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Forty-sixth field. Unlike the Connection search, this getter never stops early,
                ' so all seventy tests run on every read.
                If (Not (Me._tSalCltesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tSalCompayTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tSectorTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Forty-ninth field. A field set back to Nothing simply stops adding to the total.
                ' There is no separate removal step.
                If (Not (Me._tServiciosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tSistemaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tSociosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tStrucFactTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Fifty-third field. A read that finds only this adapter assigned returns 1, while
                ' Connection returns this adapter's connection only if it holds one.
                If (Not (Me._tTelefonosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tTempCotizTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tTempECCompanyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Fifty-sixth field. Up to this point count is at most 56, and the remaining
                ' fourteen blocks can add at most 14.
                If (Not (Me._tTempExistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tTempFotoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tTempMonTotTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tTempMovtosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Sixtieth field. After this block count is at most 60.
                If (Not (Me._tTempNombresCompTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tTempOrdTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tTempPosicionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Sixty-third field. A new adapter field added without a block here would leave
                ' the maximum at 70, even though seventy-one fields would then exist.
                If (Not (Me._tTempQeQTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tTempQuantumTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tTiposTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tTiposDoctoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Sixty-seventh field. Three fields follow it, so the total can rise by at most
                ' three more.
                If (Not (Me._tTiposIdTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tTmpECClteTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Sixty-ninth field. With every field before it assigned, count becomes 69 here.
                If (Not (Me._tUnidadesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' Final field tested, matching the final block in Connection. With all seventy
                ' fields set, the increment below takes count from 69 to 70.
                If (Not (Me._tUsrDetecBloqTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                ' The result says how many adapters are assigned, but not which ones. It also says
                ' nothing about whether their connections match the one the Connection property
                ' reports.
                Return count
            End Get
        End Property

    End Class

End Namespace
