Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            
            ''' <summary>
            ''' Each field caches one DataColumn of this table, so the typed accessors return it
            ''' without a lookup by name. A field stays Nothing until something assigns it. This
            ''' table derives from TypedTableBase over its own row class, so For Each and LINQ yield
            ''' typed rows. Enumeration casts each DataRow, and it throws InvalidCastException when
            ''' it reaches a row of any other class.
            ''' </summary>
            Private columnqMasterFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' HistoryDate, PurchaseDate, MarketValueDate and MaturityDate each cache a separate
            ''' column. DataTable has no check constraints, so nothing at table level keeps these
            ''' dates in any order. A row can hold a MaturityDate earlier than its PurchaseDate and
            ''' still be accepted.
            ''' </summary>
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' This field gives qMasterID no uniqueness by itself. Whether two rows may share a
            ''' qMasterID depends only on the PrimaryKey and Constraints the table is given.
            ''' </summary>
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' PurchaseDate is stored as given. No other column of this table is filled from it.
            ''' </summary>
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnMarketValueDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' MaturityDate is the column read by MaturityDateColumn. It is a different object from
            ''' the one cached in columnMaturityDate1, so a change to one column's settings leaves
            ''' the other unchanged.
            ''' </summary>
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qStockCode is held here, but a lookup by name can reach any of the three stock code
            ''' columns, so a misspelt name picks the wrong one silently.
            ''' </summary>
            Private columnqStockCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ParcelID, like qMasterID, is unique only if a key or UniqueConstraint covers it.
            ''' This field adds no such rule.
            ''' </summary>
            Private columnParcelID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' UnitFaceValue and ExFaceValue are separate columns. Writing one never rescales the
            ''' other.
            ''' </summary>
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' CostSC, CostFC and DevCostFC each cache their own column. A write through one
            ''' changes none of the others, and the table recomputes none of them.
            ''' </summary>
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnDevCostFC As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' BookValue and BookValue1Int are two stored columns. Neither is kept equal to the
            ''' other or derived from cost.
            ''' </summary>
            Private columnBookValue As Global.System.Data.DataColumn
            
            Private columnBookValue1Int As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' MarketValueSC, MarketValueFC, RefMarketValueFC and LastMarketValue are four
            ''' independent columns. Updating the current value leaves LastMarketValue exactly as it
            ''' was.
            ''' </summary>
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnRefMarketValueFC As Global.System.Data.DataColumn
            
            Private columnLastMarketValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ExchgRate is stored only. The table multiplies no other column by it, so a new rate
            ''' leaves every SC and FC amount in the row as it was.
            ''' </summary>
            Private columnExchgRate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' UnrealisedGainsStock, DRGainsStock and CRGainsStock sit side by side. Nothing here
            ''' checks that one equals the difference of the other two, so a row can hold figures
            ''' that do not balance.
            ''' </summary>
            Private columnUnrealisedGainsStock As Global.System.Data.DataColumn
            
            Private columnDRGainsStock As Global.System.Data.DataColumn
            
            Private columnCRGainsStock As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The exchange gain trio works like the stock gain trio above. The three values are
            ''' stored apart and never reconciled here.
            ''' </summary>
            Private columnUnrealisedGainsExchg As Global.System.Data.DataColumn
            
            Private columnDRGainsExchg As Global.System.Data.DataColumn
            
            Private columnCRGainsExchg As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TIncome and the other T-prefixed columns hold whatever the row was given. No
            ''' aggregate over the table's rows fills or refreshes them.
            ''' </summary>
            Private columnTIncome As Global.System.Data.DataColumn
            
            Private columnTRealisedGain As Global.System.Data.DataColumn
            
            Private columnTRealisedGainFX As Global.System.Data.DataColumn
            
            Private columnTUnrealisedGainsStock As Global.System.Data.DataColumn
            
            Private columnTUnrealisedGainsExchg As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ValGains, CheckValReturn and Ratio are stored columns. This table evaluates no
            ''' formula between them.
            ''' </summary>
            Private columnValGains As Global.System.Data.DataColumn
            
            Private columnCheckValReturn As Global.System.Data.DataColumn
            
            Private columnRatio As Global.System.Data.DataColumn
            
            Private columnPriceCurr As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' PurchaseYTM, ValueYTM and AmortYTM are three separate columns. Changing one does not
            ''' update the others.
            ''' </summary>
            Private columnPurchaseYTM As Global.System.Data.DataColumn
            
            Private columnValueYTM As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' AccruedInterest, DRAccruedInt and CRAccruedInt are stored apart, and no rule here
            ''' ties the DR and CR values to the total.
            ''' </summary>
            Private columnAccruedInterest As Global.System.Data.DataColumn
            
            Private columnDRAccruedInt As Global.System.Data.DataColumn
            
            Private columnCRAccruedInt As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' AmortAccreation with its DR and CR columns follows the same pattern: three columns,
            ''' with no arithmetic link kept by this table.
            ''' </summary>
            Private columnAmortAccreation As Global.System.Data.DataColumn
            
            Private columnDRAmortAccre As Global.System.Data.DataColumn
            
            Private columnCRAmortAccre As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Diminution, DRDiminution and CRDiminution are likewise independent. Setting the
            ''' total leaves both sides unchanged.
            ''' </summary>
            Private columnDiminution As Global.System.Data.DataColumn
            
            Private columnDRDiminution As Global.System.Data.DataColumn
            
            Private columnCRDiminution As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qBankAccNo is stored as given. Nothing here checks its format.
            ''' </summary>
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnqIntSector As Global.System.Data.DataColumn
            
            Private columnqRank As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Board, CloseCycle and StockCycle are separate columns. CloseCycle is not copied into
            ''' StockCycle or back.
            ''' </summary>
            Private columnBoard As Global.System.Data.DataColumn
            
            Private columnCloseCycle As Global.System.Data.DataColumn
            
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            Private columnBndCalc_c As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ExFaceValue, ExPreAcq and ExPreAcqSC each cache their own column, apart from
            ''' UnitFaceValue and PreAcqSC.
            ''' </summary>
            Private columnExFaceValue As Global.System.Data.DataColumn
            
            Private columnExPreAcq As Global.System.Data.DataColumn
            
            Private columnExPreAcqSC As Global.System.Data.DataColumn
            
            Private columnPreAcqSC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TestValue is an ordinary stored column. The table does not read it to decide
            ''' anything.
            ''' </summary>
            Private columnTestValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta and ValFlag keep
            ''' their names exactly as written. Renaming a field does not rename the column it
            ''' points at.
            ''' </summary>
            Private columnvaHedgeTagKey As Global.System.Data.DataColumn
            
            Private columniMultiEvtFlag As Global.System.Data.DataColumn
            
            Private columnfPriceMultiple As Global.System.Data.DataColumn
            
            Private columnfRefPrice As Global.System.Data.DataColumn
            
            Private columniDelta As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ValFlag is a stored value only. No row is filtered, hidden or rejected by this table
            ''' because of it.
            ''' </summary>
            Private columnValFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Duration and MaturityProfit are stored columns. They are not computed from
            ''' MaturityDate or the yield columns.
            ''' </summary>
            Private columnDuration As Global.System.Data.DataColumn
            
            Private columnMaturityProfit As Global.System.Data.DataColumn
            
            Private columnqInvType As Global.System.Data.DataColumn
            
            Private columnBCC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' KeyInDate and KeyInBy are set only by whatever writes the row. Adding or changing a
            ''' row does not stamp them automatically.
            ''' </summary>
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qStockCode, qStockCode1 and qStockCode2 are three separate columns with their own
            ''' fields. Writing one leaves the others unchanged, so code must name the exact one it
            ''' means.
            ''' </summary>
            Private columnqStockCode1 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qEqtLink, qBndLink, qCshLink and qDerLink are four independent columns. Nothing here
            ''' requires exactly one of them to be filled in a row.
            ''' </summary>
            Private columnqEqtLink As Global.System.Data.DataColumn
            
            Private columnqBndLink As Global.System.Data.DataColumn
            
            Private columnqCshLink As Global.System.Data.DataColumn
            
            Private columnqDerLink As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ISINCode is stored as given. The table checks neither its length nor its form.
            ''' </summary>
            Private columnISINCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qAssetClass and ComplianceAssetClass are separate columns, and a row may hold a
            ''' different class in each.
            ''' </summary>
            Private columnqAssetClass As Global.System.Data.DataColumn
            
            Private columnComplianceAssetClass As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' StockName and Description are distinct columns. Writing one leaves the other as it
            ''' was.
            ''' </summary>
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qProductType1 is a column apart from qProductType. Nothing in this table copies a
            ''' value between the two.
            ''' </summary>
            Private columnqProductType1 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' IssuedSize is stored only. No holding column here is checked against it.
            ''' </summary>
            Private columnIssuedSize As Global.System.Data.DataColumn
            
            Private columnqIssuerCode As Global.System.Data.DataColumn
            
            Private columnqKLSESector As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qIntSector1 is a column apart from qIntSector, and each is read and written on its
            ''' own.
            ''' </summary>
            Private columnqIntSector1 As Global.System.Data.DataColumn
            
            Private columnqAssetAccType As Global.System.Data.DataColumn
            
            Private columnStockCurrency As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qCountryID, qIssuerCode and qKLSESector are stored independently of the stock code
            ''' columns. The table resolves none of them against another table unless a relation is
            ''' added.
            ''' </summary>
            Private columnqCountryID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Rows with Inactive set stay in the table, in Rows and in enumeration. Leaving them
            ''' out is up to the caller, for example through Select or a DataView RowFilter.
            ''' </summary>
            Private columnInactive As Global.System.Data.DataColumn
            
            Private columnStockCycle As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' LowCostMV is a stored column. The table does not work out a lower-of-cost-or-market
            ''' value from the cost and market columns.
            ''' </summary>
            Private columnLowCostMV As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ListedFlag, IslamicFlag and RebatableFlag are flags the table keeps but never acts
            ''' on.
            ''' </summary>
            Private columnListedFlag As Global.System.Data.DataColumn
            
            Private columnIslamicFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' KeyInDate1 and KeyInBy1 are columns apart from KeyInDate and KeyInBy. A row can hold
            ''' different values in each pair.
            ''' </summary>
            Private columnKeyInDate1 As Global.System.Data.DataColumn
            
            Private columnKeyInBy1 As Global.System.Data.DataColumn
            
            Private columnRebatableFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' RebateFeeRate is stored even when RebatableFlag is not set. Nothing here clears one
            ''' based on the other.
            ''' </summary>
            Private columnRebateFeeRate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' IDSource is a plain stored column, and no lookup is made on it here.
            ''' </summary>
            Private columnIDSource As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qDerLink1 is a column apart from qDerLink, and nothing here keeps the two equal.
            ''' </summary>
            Private columnqDerLink1 As Global.System.Data.DataColumn
            
            Private columnqStockCode2 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qDerType, qCPCode and Exchange are stored as given. This table does not validate
            ''' them against a list.
            ''' </summary>
            Private columnqDerType As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnExchange As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' MaturityDate1 is a column apart from MaturityDate. Reading one never returns the
            ''' other's value.
            ''' </summary>
            Private columnMaturityDate1 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' fPriceMultiple1 is a column apart from fPriceMultiple, and each has its own field.
            ''' </summary>
            Private columnfPriceMultiple1 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' iContractMultiple is stored apart from both fPriceMultiple columns. The table scales
            ''' no value by any of them.
            ''' </summary>
            Private columniContractMultiple As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' mnSpotMthDep, mnBackMthDep and mnSpreadDep are three independent columns. Their
            ''' names are used exactly as written.
            ''' </summary>
            Private columnmnSpotMthDep As Global.System.Data.DataColumn
            
            Private columnmnBackMthDep As Global.System.Data.DataColumn
            
            Private columnmnSpreadDep As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' mnClearingFee is stored only. It is not added into any cost column of the row.
            ''' </summary>
            Private columnmnClearingFee As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' iMaxContractLimit is stored but enforced against nothing. A row can carry any
            ''' quantity next to it.
            ''' </summary>
            Private columniMaxContractLimit As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' vaOptType_PutCall and vaOptType_AE are two separate columns. A row can fill either,
            ''' both or neither.
            ''' </summary>
            Private columnvaOptType_PutCall As Global.System.Data.DataColumn
            
            Private columnvaOptType_AE As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' fStrikePrice, vaLinkedAsset and fIntRate are stored as given. No option or rate
            ''' calculation happens in this table.
            ''' </summary>
            Private columnfStrikePrice As Global.System.Data.DataColumn
            
            Private columnvaLinkedAsset As Global.System.Data.DataColumn
            
            Private columnfIntRate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' dtLCD and dtNCD are columns apart from LCD and NCD. Nothing in this table derives
            ''' one pair from the other.
            ''' </summary>
            Private columndtLCD As Global.System.Data.DataColumn
            
            Private columndtNCD As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qCurrencyCode, StockCurrency, PriceCurr and qFloatCurrency are separate columns.
            ''' Nothing here checks that they agree within a row.
            ''' </summary>
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnvaFloatIndex As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The spelling iFrecuency is part of the field name and the accessor name. Any lookup
            ''' by name must use it exactly as written.
            ''' </summary>
            Private columniFrecuency As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Basis and iCalcMethod are stored values. This table reads neither of them to compute
            ''' accrued interest.
            ''' </summary>
            Private columnBasis As Global.System.Data.DataColumn
            
            Private columnqFloatCurrency As Global.System.Data.DataColumn
            
            Private columniCalcMethod As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qCurrencyPair is stored apart from the single currency columns, and nothing here
            ''' splits it into them.
            ''' </summary>
            Private columnqCurrencyPair As Global.System.Data.DataColumn
            
            Private columnAmortYTM As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' AccruedInterestSC, AmortAccreationSC and PreAcqFC sit beside AccruedInterest,
            ''' AmortAccreation, PreAcqSC and ExPreAcqSC as separate columns. This table does no
            ''' conversion between them, so each value is only what the row was given.
            ''' </summary>
            Private columnAccruedInterestSC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' AccIntFx, DrAccIntFx and CrAccIntFx use the casing "Fx", while the AmortAccreFX
            ''' columns use "FX". Names must be typed with that exact casing.
            ''' </summary>
            Private columnAccIntFx As Global.System.Data.DataColumn
            
            Private columnDrAccIntFx As Global.System.Data.DataColumn
            
            Private columnCrAccIntFx As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' AmortAccreationSC and its three FX columns are independent of AmortAccreation. No
            ''' sum or conversion links them here.
            ''' </summary>
            Private columnAmortAccreationSC As Global.System.Data.DataColumn
            
            Private columnAmortAccreFX As Global.System.Data.DataColumn
            
            Private columnDrAmortAccreFX As Global.System.Data.DataColumn
            
            Private columnCrAmortAccreFX As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ECLTest and ValMethod are stored columns. The table makes no decision on their
            ''' values.
            ''' </summary>
            Private columnECLTest As Global.System.Data.DataColumn
            
            Private columnValMethod As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' WTHTax, DrWTHTax and CrWTHTax are three columns with no arithmetic link kept by this
            ''' table.
            ''' </summary>
            Private columnWTHTax As Global.System.Data.DataColumn
            
            Private columnDrWTHTax As Global.System.Data.DataColumn
            
            Private columnCrWTHTax As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' CshMstAccruedValuation is stored only. It is not derived from AccruedInterest or
            ''' AccruedInterestSC.
            ''' </summary>
            Private columnCshMstAccruedValuation As Global.System.Data.DataColumn
            
            Private columnPreAcqFC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' GLPrefix, qAgentCode and qUTFLink are each held as the row gives them. The table
            ''' joins none of them to other data.
            ''' </summary>
            Private columnGLPrefix As Global.System.Data.DataColumn
            
            Private columnqAgentCode As Global.System.Data.DataColumn
            
            Private columnqUTFLink As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ValMethod1 is a column apart from ValMethod. Code that needs both must read both by
            ''' their exact names.
            ''' </summary>
            Private columnValMethod1 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' This constructor is for code that creates the table on its own. Until the table is
            ''' added to a DataSet, its CaseSensitive and Locale are DataTable's own defaults, not a
            ''' DataSet's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The base constructor returns a table with no columns and no rows. Until
                ' InitClass runs, the column fields have nothing to point at.
                MyBase.New
                ' DataSet merges, lookups by name and XML reads match tables by TableName. This
                ' string must stay equal to the table name in the data the service sends, or that
                ' data will not land in this table.
                Me.TableName = "pvLorvoVexPositionMstHstGetDerHoldingSelect"
                ' BeginInit puts the table in initialising mode. Anything added through
                ' Columns.AddRange or Constraints.AddRange before EndInit is held back and applied
                ' only at EndInit.
                Me.BeginInit
                ' InitClass runs while the table is still initialising, so whatever it builds is
                ' finished together at EndInit rather than one piece at a time.
                Me.InitClass
                ' EndInit must follow InitClass. Without it, work deferred during initialising
                ' stays pending and the table is left part-built.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds an empty table that takes only the settings of the given table: its name,
            ''' case rule, locale, namespace, prefix and capacity. No columns or rows are copied.
            ''' The given table must not be Nothing and must belong to a DataSet, because each
            ''' comparison below reads table.DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' The base constructor leaves this new table outside any DataSet. The settings
                ' skipped below therefore fall back to DataTable defaults rather than the source
                ' DataSet's values.
                MyBase.New
                ' TableName is copied every time. If this table and its source are both added to
                ' one DataSet under the same namespace, the second add fails with a
                ' DuplicateNameException.
                Me.TableName = table.TableName
                ' Assigning CaseSensitive marks the table as having its own setting, after which
                ' it no longer follows its DataSet. Copying only a value that differs keeps an
                ' inherited setting inherited. For example, with False on both the table and its
                ' DataSet, nothing is assigned here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' CaseSensitive drives string comparison in Select, sorting and unique
                    ' constraints. For example, with the source table True and its DataSet False,
                    ' True is copied, and "ABC" and "abc" then count as different values.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names. Two CultureInfo objects both named
                ' "en-US" count as equal and are not copied, even when they differ in user
                ' overrides.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' Locale also shapes string comparison and sort order. If the source table and
                    ' its DataSet are both "de-DE", nothing is copied, and this table reports the
                    ' current culture until it joins a DataSet.
                    Me.Locale = table.Locale
                End If
                ' The same rule applies to the XML namespace: it is copied only when the table set
                ' its own, so a namespace that merely matches the DataSet's stays inherited.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' Namespace sets the XML namespace of this table's elements when the table is
                    ' written to or read from XML.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time because they are not inherited
                ' from a DataSet. MinimumCapacity only sets the starting row allocation; it is not
                ' a limit on row count.
                Me.Prefix = table.Prefix
                ' With a source MinimumCapacity of 50, this table reserves room for 50 rows up
                ' front. A 51st row is still added normally.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialising constructor, reached through the Serializable attribute on this class.
            ''' DataTable restores its schema and rows from its own ISerializable data in the base
            ''' constructor. Private fields declared here are not part of that data, so the column
            ''' fields stay Nothing unless InitVars assigns them. The XmlSchemaProvider attribute on
            ''' this class names GetTypedTableSchema as the static method that supplies its XML
            ''' schema for XmlSerializer and WCF's DataContractSerializer. Renaming that method
            ''' without changing the attribute breaks serialising this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' TypedTableBase passes info and context on to DataTable, which reads the stored
                ' data in whichever RemotingFormat it was written with. If that read throws, the
                ' exception escapes here and InitVars never runs.
                MyBase.New(info, context)
                ' InitVars must run after MyBase.New, because before that call the table holds
                ' none of the restored columns.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column accessors return the cached field and never search by name. If the field
            ''' was never assigned they return Nothing, so callers that index rows or build
            ''' expressions from them get Nothing rather than a lookup error. DebuggerNonUserCode
            ''' makes the debugger step over these members when Just My Code is on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' The accessor returns the column object itself, not a copy. Setting
                    ' DefaultValue or ReadOnly on the result changes the live column for every row
                    ' of this table.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Reading row(HistoryDateColumn) while the field is Nothing throws an
                    ' exception rather than returning a value. This makes an unassigned field show
                    ' up on the first read.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    ' DataRow checks that a column belongs to the row's table. Passing this column
                    ' to a row of a different table throws ArgumentException, even when a column
                    ' of the same name exists there.
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    ' Each call returns the same object, so code can compare it with Is against
                    ' e.Column in ColumnChanging or ColumnChanged handlers to react only to this
                    ' column.
                    Return Me.columnqProductType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    ' DataView.Sort, RowFilter and Select take strings, not DataColumn objects. To
                    ' sort or filter on this column through them, use its ColumnName.
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
                Get
                    ' row(MarketValueDateColumn) returns the Current version.
                    ' row(MarketValueDateColumn, DataRowVersion.Original) returns the value as it
                    ' stood at the last AcceptChanges, and throws if the row has no Original
                    ' version, as with a newly added row.
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    ' A cell holding DBNull returns DBNull.Value. Check
                    ' row.IsNull(MaturityDateColumn) before casting, because casting DBNull.Value
                    ' to Date throws InvalidCastException.
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Between row.BeginEdit and EndEdit, a write through this column goes to the
                    ' Proposed version. Constraint checks wait until EndEdit.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Removing this column from Columns does not by itself clear the field. The
                    ' accessor keeps returning the removed column, and using it on a row then
                    ' throws ArgumentException.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Putting ParcelIDColumn in PrimaryKey or in a UniqueConstraint makes its
                    ' values unique. Adding a second row with the same value then throws
                    ' ConstraintException.
                    Return Me.columnParcelID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    ' DataTable.Compute takes string expressions, so an aggregate such as a Sum
                    ' over this column reaches it by ColumnName, not through this object.
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    ' CostSCColumn and CostFCColumn return two distinct objects. Using one in
                    ' place of the other reads the wrong value without any error.
                    Return Me.columnCostSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
                Get
                    ' If the column's DataType is numeric, a value written through
                    ' row(BookValueColumn) is converted to that type. A string that cannot convert
                    ' throws ArgumentException.
                    Return Me.columnBookValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    ' When the returned column has an Expression, its value is computed, and
                    ' writing to it through a row throws. This accessor returns the column either
                    ' way.
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
                Get
                    ' DataColumn.ReadOnly on this column blocks writes only after a row has been
                    ' added. New rows can still set it before Rows.Add.
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    ' DRGainsStockColumn and CRGainsStockColumn are separate lookups with nothing
                    ' shared, so reading both costs two field reads and no search.
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    ' A column used as the parent or child of a DataRelation cannot be removed
                    ' from Columns until that relation is gone. This accessor returns it
                    ' regardless.
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TIncomeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTIncome
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainColumn() As Global.System.Data.DataColumn
                Get
                    ' Changing ColumnName on the returned object renames it in Columns. Select
                    ' filters that still use the old name then fail with an EvaluateException.
                    Return Me.columnTRealisedGain
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainFXColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTRealisedGainFX
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTUnrealisedGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTUnrealisedGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As Global.System.Data.DataColumn
                Get
                    ' AllowDBNull set to False on this column makes adding a row that leaves it
                    ' DBNull throw NoNullAllowedException.
                    Return Me.columnValGains
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
                Get
                    ' Setting MaxLength on the returned column limits only string values. For a
                    ' numeric DataType it has no effect.
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    ' Caption on the returned column changes only display text in bound controls.
                    ' ColumnName and any lookup by name stay the same.
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As Global.System.Data.DataColumn
                Get
                    ' Each property simply reads its field, so calling it in a loop over many rows
                    ' adds no cost beyond that read.
                    Return Me.columnDiminution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
                Get
                    ' qIntSectorColumn returns the qIntSector column only. Code that needs the
                    ' value in qIntSector1 must go through that column by its own name.
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBoard
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    ' LCDColumn returns the LCD column, not dtLCD. Mixing them up reads a
                    ' different stored value with no error.
                    Return Me.columnLCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As Global.System.Data.DataColumn
                Get
                    ' ExPreAcqSCColumn and PreAcqSCColumn are distinct objects. A write through
                    ' one leaves the other column's value in the row unchanged.
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' Changing DataType on the returned column is allowed only while the table has
                    ' no data. Once rows exist, it throws ArgumentException.
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As Global.System.Data.DataColumn
                Get
                    ' fPriceMultipleColumn returns the fPriceMultiple column only, never
                    ' fPriceMultiple1.
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniDelta
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' ValFlagColumn is the last of the column accessors in this part. The events
                    ' below are declared after it.
                    Return Me.columnValFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers attach through AddHandler or a WithEvents field with Handles. In Visual
            ''' Basic, only code inside this class can RaiseEvent it, and RaiseEvent with no handler
            ''' attached does nothing.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDerHoldingSelectRowDeleting As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler
            
            ''' <summary>
            ''' This is a separate event from the Deleting one above, so a handler added to one is
            ''' not called for the other. Handlers run in the order they were added, and an
            ''' exception from one stops the later ones and reaches the code that raised the event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDerHoldingSelectRowDeleted As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
