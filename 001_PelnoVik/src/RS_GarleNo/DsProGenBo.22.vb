Option Strict Off
Option Explicit On

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            
            ''' <summary>
            ''' Typed table for the result set named pvLorvoVexPositionMstHstGetDerHoldingSelect. Each
            ''' private field holds one DataColumn of the table, and the matching read-only property
            ''' hands that same column out. The Serializable attribute lets the table go through
            ''' runtime serialization, which comes back in through the protected constructor below.
            ''' The XmlSchemaProvider attribute names a shared method, GetTypedTableSchema, that the
            ''' XML serializer calls by that exact name to get the table's schema. Renaming that
            ''' method without updating the attribute string makes XML serialization of this type
            ''' fail, including when WCF sends it.
            ''' </summary>
            Private columnqMasterFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' HistoryDateColumn reads this field directly, with no check in between. The property
            ''' therefore returns exactly the DataColumn stored here, or Nothing if no assignment
            ''' has set the field yet.
            ''' </summary>
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qMasterIDColumn returns this field. Being Private, it can be touched only by code
            ''' inside this nested table class, across all of its Partial declarations. The
            ''' enclosing DsProGenBo class cannot reach it.
            ''' </summary>
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' PurchaseDate, MarketValueDate and MaturityDate are three separate fields, each
            ''' behind its own property. Choosing the wrong property gives a valid column of this
            ''' table that holds the wrong date, and no error is raised.
            ''' </summary>
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnMarketValueDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' MaturityDateColumn returns this unsuffixed field. MaturityDate1, declared among the
            ''' later fields, holds a different DataColumn object, so a reference equality test
            ''' between the two is always False.
            ''' </summary>
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ParcelIDColumn returns this field. A DataRow indexed with a DataColumn that belongs
            ''' to another table throws ArgumentException. These column references are therefore
            ''' valid only for rows of this table, not for rows of a copy built elsewhere.
            ''' </summary>
            Private columnParcelID As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnDevCostFC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' StatusColumn returns this field. Because the getter hands out the shared object,
            ''' setting a property such as Caption on the returned column changes it for every
            ''' caller that uses this table.
            ''' </summary>
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnBookValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' BookValue1Int is a field of its own next to BookValue, and BookValue1IntColumn
            ''' returns it. The two columns never share values, because each DataColumn keeps its
            ''' own cell storage.
            ''' </summary>
            Private columnBookValue1Int As Global.System.Data.DataColumn
            
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnRefMarketValueFC As Global.System.Data.DataColumn
            
            Private columnLastMarketValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ExchgRateColumn returns this field. Rate, cost and value columns are read from the
            ''' same row, and each value needs its own column reference.
            ''' </summary>
            Private columnExchgRate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' UnrealisedGainsStock and UnrealisedGainsExchg each have a DR and a CR partner just
            ''' below. That gives six fields in this block, and each of them is returned by its own
            ''' property.
            ''' </summary>
            Private columnUnrealisedGainsStock As Global.System.Data.DataColumn
            
            Private columnDRGainsStock As Global.System.Data.DataColumn
            
            Private columnCRGainsStock As Global.System.Data.DataColumn
            
            Private columnUnrealisedGainsExchg As Global.System.Data.DataColumn
            
            Private columnDRGainsExchg As Global.System.Data.DataColumn
            
            Private columnCRGainsExchg As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TIncome, TRealisedGain and TRealisedGainFX are three fields with three matching
            ''' properties. The FX suffix is the only difference in name between the last two.
            ''' </summary>
            Private columnTIncome As Global.System.Data.DataColumn
            
            Private columnTRealisedGain As Global.System.Data.DataColumn
            
            Private columnTRealisedGainFX As Global.System.Data.DataColumn
            
            Private columnTUnrealisedGainsStock As Global.System.Data.DataColumn
            
            Private columnTUnrealisedGainsExchg As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ValGains, CheckValReturn and Ratio are three fields, each returned by the property
            ''' of the same base name.
            ''' </summary>
            Private columnValGains As Global.System.Data.DataColumn
            
            Private columnCheckValReturn As Global.System.Data.DataColumn
            
            Private columnRatio As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' PriceCurr is separate from StockCurrency, qCurrencyCode and qFloatCurrency, declared
            ''' further down. Each name is its own column, so code that needs a currency must pick
            ''' the field it means.
            ''' </summary>
            Private columnPriceCurr As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' PurchaseYTM and ValueYTM are returned by their own properties. AmortYTM, declared
            ''' among the later fields, is a third, independent column.
            ''' </summary>
            Private columnPurchaseYTM As Global.System.Data.DataColumn
            
            Private columnValueYTM As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' AccruedInterest is separate from AccruedInterestSC, AccIntFx and
            ''' CshMstAccruedValuation, which are declared later. Each one holds its own value per
            ''' row.
            ''' </summary>
            Private columnAccruedInterest As Global.System.Data.DataColumn
            
            Private columnDRAccruedInt As Global.System.Data.DataColumn
            
            Private columnCRAccruedInt As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' AmortAccreation has SC and FX counterparts among the later fields, namely
            ''' AmortAccreationSC and AmortAccreFX. All three are distinct columns.
            ''' </summary>
            Private columnAmortAccreation As Global.System.Data.DataColumn
            
            Private columnDRAmortAccre As Global.System.Data.DataColumn
            
            Private columnCRAmortAccre As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Diminution and its DR and CR partners form the last of the debit and credit groups
            ''' that have Column properties in this class.
            ''' </summary>
            Private columnDiminution As Global.System.Data.DataColumn
            
            Private columnDRDiminution As Global.System.Data.DataColumn
            
            Private columnCRDiminution As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qBankAccNoColumn returns this field. Like the other q-prefixed fields, it is an
            ''' ordinary DataColumn reference and gets no special handling from the table.
            ''' </summary>
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qIntSector is the unsuffixed member of a pair. qIntSector1, declared later, is a
            ''' separate column, and qKLSESector is a third field again.
            ''' </summary>
            Private columnqIntSector As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qRank, Board and CloseCycle each have a property that returns the field unchanged.
            ''' </summary>
            Private columnqRank As Global.System.Data.DataColumn
            
            Private columnBoard As Global.System.Data.DataColumn
            
            Private columnCloseCycle As Global.System.Data.DataColumn
            
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The underscore in BndCalc_c is part of the identifier. The property name
            ''' BndCalc_cColumn keeps it, so callers must spell it with the underscore.
            ''' </summary>
            Private columnBndCalc_c As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ExFaceValue, ExPreAcq and ExPreAcqSC all have properties, as does PreAcqSC, which
            ''' has no Ex prefix. PreAcqFC, declared later, is another separate column.
            ''' </summary>
            Private columnExFaceValue As Global.System.Data.DataColumn
            
            Private columnExPreAcq As Global.System.Data.DataColumn
            
            Private columnExPreAcqSC As Global.System.Data.DataColumn
            
            Private columnPreAcqSC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TestValueColumn returns this field.
            ''' </summary>
            Private columnTestValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' vaHedgeTagKeyColumn returns this field. A DataColumn reference like this can serve
            ''' as a sort or filter key only through its ColumnName, because DataView.Sort and
            ''' RowFilter take strings.
            ''' </summary>
            Private columnvaHedgeTagKey As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' iMultiEvtFlag and iDelta keep their lower-case i in both the field and the property
            ''' name.
            ''' </summary>
            Private columniMultiEvtFlag As Global.System.Data.DataColumn
            
            Private columnfPriceMultiple As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' fRefPrice is distinct from fPriceMultiple just above it and from fPriceMultiple1
            ''' further down.
            ''' </summary>
            Private columnfRefPrice As Global.System.Data.DataColumn
            
            Private columniDelta As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ValFlag, ValMethod and ValMethod1 are three separate columns. ValFlagColumn returns
            ''' only the first of them.
            ''' </summary>
            Private columnValFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' From Duration onward, the fields are declared in the same way as the ones above.
            ''' Since they are Private, only this nested class can use them directly.
            ''' </summary>
            Private columnDuration As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' MaturityProfit is its own column, independent of MaturityDate and MaturityDate1.
            ''' </summary>
            Private columnMaturityProfit As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qInvType is declared next to BCC, KeyInDate and KeyInBy. Each of them is its own
            ''' private reference.
            ''' </summary>
            Private columnqInvType As Global.System.Data.DataColumn
            
            Private columnBCC As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The suffixed fields, such as qStockCode1, qStockCode2, KeyInDate1, KeyInBy1,
            ''' qProductType1, qIntSector1, MaturityDate1, fPriceMultiple1, qDerLink1 and
            ''' ValMethod1, are separate columns from their unsuffixed namesakes. A DataTable
            ''' refuses two columns with the same name, so each needs its own. Reading qStockCode
            ''' when qStockCode2 was meant gives another column's value with no error, because both
            ''' have the type DataColumn.
            ''' </summary>
            Private columnqStockCode1 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qEqtLink, qBndLink, qCshLink and qDerLink are four link fields, joined later by
            ''' qDerLink1 and qUTFLink. That makes six distinct columns whose names all end in Link.
            ''' </summary>
            Private columnqEqtLink As Global.System.Data.DataColumn
            
            Private columnqBndLink As Global.System.Data.DataColumn
            
            Private columnqCshLink As Global.System.Data.DataColumn
            
            Private columnqDerLink As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ISINCode is one field among the descriptive fields that follow, each holding a
            ''' separate column reference.
            ''' </summary>
            Private columnISINCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qAssetClass and ComplianceAssetClass are two separate columns, one with the q prefix
            ''' and one without.
            ''' </summary>
            Private columnqAssetClass As Global.System.Data.DataColumn
            
            Private columnComplianceAssetClass As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' StockName and Description are separate columns. The same row can hold different text
            ''' in each.
            ''' </summary>
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnqProductType1 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' IssuedSize, qIssuerCode and qKLSESector are three independent fields declared in
            ''' sequence.
            ''' </summary>
            Private columnIssuedSize As Global.System.Data.DataColumn
            
            Private columnqIssuerCode As Global.System.Data.DataColumn
            
            Private columnqKLSESector As Global.System.Data.DataColumn
            
            Private columnqIntSector1 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qAssetAccType is its own column, separate from qAssetClass declared above.
            ''' </summary>
            Private columnqAssetAccType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' StockCurrency is one of several currency-named fields, along with PriceCurr,
            ''' qCurrencyCode, qFloatCurrency and qCurrencyPair. Each is a distinct column.
            ''' </summary>
            Private columnStockCurrency As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qCountryID is a plain DataColumn reference like the rest.
            ''' </summary>
            Private columnqCountryID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Inactive, ListedFlag, IslamicFlag and RebatableFlag are separate columns. Reading
            ''' one of them says nothing about the others.
            ''' </summary>
            Private columnInactive As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' StockCycle is separate from CloseCycle declared above, even though both names end in
            ''' Cycle.
            ''' </summary>
            Private columnStockCycle As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' LowCostMV is its own column, apart from the MarketValue fields declared above.
            ''' </summary>
            Private columnLowCostMV As Global.System.Data.DataColumn
            
            Private columnListedFlag As Global.System.Data.DataColumn
            
            Private columnIslamicFlag As Global.System.Data.DataColumn
            
            Private columnKeyInDate1 As Global.System.Data.DataColumn
            
            Private columnKeyInBy1 As Global.System.Data.DataColumn
            
            Private columnRebatableFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' RebateFeeRate sits next to RebatableFlag, but the two are independent columns.
            ''' </summary>
            Private columnRebateFeeRate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' IDSource is a separate column reference.
            ''' </summary>
            Private columnIDSource As Global.System.Data.DataColumn
            
            Private columnqDerLink1 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qStockCode2 is a third column beside qStockCode and qStockCode1. All three exist in
            ''' the table at once.
            ''' </summary>
            Private columnqStockCode2 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qDerType and qCPCode are two adjacent fields, each holding a different column.
            ''' </summary>
            Private columnqDerType As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Exchange is a separate column from ExchgRate. The names share a stem but not a
            ''' column.
            ''' </summary>
            Private columnExchange As Global.System.Data.DataColumn
            
            Private columnMaturityDate1 As Global.System.Data.DataColumn
            
            Private columnfPriceMultiple1 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' iContractMultiple is independent of fPriceMultiple and fPriceMultiple1. The three
            ''' names differ in both prefix and stem.
            ''' </summary>
            Private columniContractMultiple As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' mnSpotMthDep, mnBackMthDep, mnSpreadDep and mnClearingFee are four fields with the
            ''' mn prefix, each tied to its own column.
            ''' </summary>
            Private columnmnSpotMthDep As Global.System.Data.DataColumn
            
            Private columnmnBackMthDep As Global.System.Data.DataColumn
            
            Private columnmnSpreadDep As Global.System.Data.DataColumn
            
            Private columnmnClearingFee As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' iMaxContractLimit is a single column reference.
            ''' </summary>
            Private columniMaxContractLimit As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' vaOptType_PutCall and vaOptType_AE are two columns. Only the text after the
            ''' underscore tells them apart.
            ''' </summary>
            Private columnvaOptType_PutCall As Global.System.Data.DataColumn
            
            Private columnvaOptType_AE As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' fStrikePrice, vaLinkedAsset and fIntRate are three independent fields.
            ''' </summary>
            Private columnfStrikePrice As Global.System.Data.DataColumn
            
            Private columnvaLinkedAsset As Global.System.Data.DataColumn
            
            Private columnfIntRate As Global.System.Data.DataColumn
            
            Private columndtLCD As Global.System.Data.DataColumn
            
            Private columndtNCD As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qCurrencyCode is distinct from qFloatCurrency and qCurrencyPair, declared a few
            ''' lines below.
            ''' </summary>
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' vaFloatIndex, iFrecuency and Basis are separate fields. The spelling iFrecuency must
            ''' be used exactly, or the identifier will not resolve.
            ''' </summary>
            Private columnvaFloatIndex As Global.System.Data.DataColumn
            
            Private columniFrecuency As Global.System.Data.DataColumn
            
            Private columnBasis As Global.System.Data.DataColumn
            
            Private columnqFloatCurrency As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' iCalcMethod is a separate column from BndCalc_c declared above.
            ''' </summary>
            Private columniCalcMethod As Global.System.Data.DataColumn
            
            Private columnqCurrencyPair As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' AmortYTM is the third YTM column, after PurchaseYTM and ValueYTM.
            ''' </summary>
            Private columnAmortYTM As Global.System.Data.DataColumn
            
            Private columnAccruedInterestSC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Visual Basic ignores case in identifiers. A new field named columnDrAccruedInt would
            ''' therefore collide with columnDRAccruedInt at compile time. The Dr and Cr fields here
            ''' avoid this only because their stems, AccIntFx and AmortAccreFX, differ from the
            ''' earlier DR and CR stems.
            ''' </summary>
            Private columnAccIntFx As Global.System.Data.DataColumn
            
            Private columnDrAccIntFx As Global.System.Data.DataColumn
            
            Private columnCrAccIntFx As Global.System.Data.DataColumn
            
            Private columnAmortAccreationSC As Global.System.Data.DataColumn
            
            Private columnAmortAccreFX As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' DrAmortAccreFX and CrAmortAccreFX form a debit and credit pair, distinct from
            ''' DRAmortAccre and CRAmortAccre declared above.
            ''' </summary>
            Private columnDrAmortAccreFX As Global.System.Data.DataColumn
            
            Private columnCrAmortAccreFX As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ECLTest is its own column, separate from TestValue declared above.
            ''' </summary>
            Private columnECLTest As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ValMethod is unsuffixed, and ValMethod1 is declared at the end of the list.
            ''' </summary>
            Private columnValMethod As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' WTHTax with DrWTHTax and CrWTHTax follows the same three-column pattern as the
            ''' accrued interest and amortisation groups.
            ''' </summary>
            Private columnWTHTax As Global.System.Data.DataColumn
            
            Private columnDrWTHTax As Global.System.Data.DataColumn
            
            Private columnCrWTHTax As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' CshMstAccruedValuation is separate from AccruedInterest and AccruedInterestSC.
            ''' </summary>
            Private columnCshMstAccruedValuation As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' PreAcqFC completes the set with PreAcqSC, ExPreAcq and ExPreAcqSC. There are four
            ''' distinct columns in total.
            ''' </summary>
            Private columnPreAcqFC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' GLPrefix is a column reference. It is unrelated to the table's own Prefix property,
            ''' which the Friend constructor copies.
            ''' </summary>
            Private columnGLPrefix As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qAgentCode is a separate column reference.
            ''' </summary>
            Private columnqAgentCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qUTFLink is the last of the Link-named fields.
            ''' </summary>
            Private columnqUTFLink As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ValMethod1 is its own column, distinct from ValMethod declared further up.
            ''' </summary>
            Private columnValMethod1 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Public and parameterless, this is the constructor that code reaches with a plain New
            ''' of the table type. It sets the fixed table name first and then runs setup, so every
            ''' table built this way starts with the same name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The TableName string is the key under which a DataSet's Tables collection finds
                ' this table. It is also the element name for its rows in the DataSet's XML.
                ' Changing it breaks name-based lookups, and the XML no longer matches the schema
                ' and data the other side expects.
                MyBase.New
                Me.TableName = "pvLorvoVexPositionMstHstGetDerHoldingSelect"
                ' InitClass runs between BeginInit and EndInit, so the table's setup is applied as
                ' one initialization step of the DataTable. EndInit must follow InitClass. Moving
                ' it earlier ends the initialization before the setup has run.
                Me.BeginInit
                ' TableName is already set when InitClass runs, so whatever setup it performs sees
                ' a table that carries its final name.
                Me.InitClass
                ' DataTable implements ISupportInitializeNotification. Its EndInit closes the
                ' initialization that BeginInit opened, and each constructor call pairs exactly
                ' one of each.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Friend scope limits this constructor to code in the same assembly. It accepts any
            ''' DataTable, so an untyped table's settings can seed a typed one. A Nothing argument
            ''' fails at the first member access with NullReferenceException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' The base constructor yields an empty DataTable. Every further setting on this
                ' new table comes from the assignments below.
                MyBase.New
                ' Only the name is copied. For a source named Holdings, the new table is named
                ' Holdings, and the fixed name that the parameterless constructor uses is never
                ' assigned on this path.
                Me.TableName = table.TableName
                ' The source table must belong to a DataSet, because each setting here is compared
                ' against table.DataSet. A setting is copied only when the source's value differs
                ' from its DataSet's value. Assigning CaseSensitive, Locale or Namespace on a
                ' DataTable fixes that value for the table, so after that it no longer follows
                ' whatever DataSet it joins. Copying only the differing values leaves the
                ' inherited ones free to follow this table's own DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' Example: a source with CaseSensitive True, inside a DataSet whose
                    ' CaseSensitive is False, gets True copied here. String comparisons in this
                    ' table's Select and sorting then stay case-sensitive in whatever DataSet it
                    ' later joins.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString, not as objects.
                ' Two CultureInfo instances with the same name therefore count as equal, and
                ' nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' Example: a source Locale of fr-FR under a DataSet in en-US is copied. When
                    ' both are en-US, nothing is assigned, and the new table takes the Locale of
                    ' the DataSet it later joins.
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' Namespace sets the XML namespace of the table's elements. When the source
                    ' matches its DataSet, nothing is assigned here, and this table inherits the
                    ' namespace of the DataSet it is added to.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison. The body
                ' copies only table-level settings. No columns, rows, constraints or event
                ' handlers come across from the source table.
                Me.Prefix = table.Prefix
                ' MinimumCapacity only sizes the initial row storage and sets no upper limit. A
                ' source set to 500 makes this table reserve room for 500 rows before any are
                ' added, and more rows can still be added after that.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Protected keeps this constructor out of ordinary New calls. The serialization
            ''' runtime reaches it by reflection through its SerializationInfo and StreamingContext
            ''' signature, so the parameter list must stay exactly as it is.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' Runtime serialization rebuilds the table through this constructor. The base call
                ' restores the serialized table state from info.
                MyBase.New(info, context)
                ' InitVars runs only after the base call has finished restoring the table. This
                ' constructor never calls InitClass, so nothing adds columns a second time on top
                ' of the restored ones.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' ReadOnly with no setter: callers can read the DataColumn and change its own
            ''' properties, but they cannot replace which column the property returns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' Each Column property returns the DataColumn object itself, not a cell value.
                    ' Use it to index a row, as in row(table.qMasterFlagColumn), to build a
                    ' binding, or to name a column in a Select or Compute expression. None of
                    ' these properties sets or creates anything. If a table was built only through
                    ' the Friend constructor, whose body assigns no column field, every one of
                    ' them returns Nothing, and the first use then fails.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Indexing a row by the column object, as in row(HistoryDateColumn), skips the
                    ' name lookup that row("HistoryDate") needs. It also keeps working if the
                    ' column's name string changes.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Each property returns its own field. Pasting one getter and forgetting to
                    ' change the field name compiles cleanly and silently returns the wrong
                    ' column, since every field has the type DataColumn.
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' qProductTypeColumn returns the unsuffixed field. qProductType1 is a separate column
            ''' and is not reached through this property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            ''' <summary>
            ''' PurchaseDateColumn can be passed to DataRow.IsNull to test for an empty cell before
            ''' reading the value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            ''' <summary>
            ''' MaturityDateColumn gives the unsuffixed maturity column only.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' qStockCodeColumn returns the unsuffixed field only, not qStockCode1 or qStockCode2.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    ' CostSC, CostFC and DevCostFC are three distinct columns, each behind its own
                    ' field. Keep each getter tied to its matching field, because a mix-up here
                    ' changes figures without any error.
                    Return Me.columnCostSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' StatusColumn returns the shared field. Two calls yield the same object, so comparing
            ''' them with Is gives True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property
            
            ''' <summary>
            ''' BookValue1IntColumn returns its own field and is unaffected by BookValueColumn.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    ' MarketValueSC, MarketValueFC, RefMarketValueFC and LastMarketValue are four
                    ' distinct columns. Code that reads market values must choose the property by
                    ' its exact name.
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' Reading row(ExchgRateColumn) on an empty cell gives DBNull.Value, not Nothing or
            ''' zero. Because the file uses Option Strict Off, assigning that to a Decimal compiles
            ''' but throws InvalidCastException at run time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    ' The DR and CR columns come in pairs here and further down, one pair each for
                    ' gains, accrued interest, amortisation and diminution. Each side of a pair is
                    ' its own column. Swapping the two returns in a pair compiles and runs, but
                    ' exchanges the two sets of values.
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' TIncomeColumn returns the column whose name starts with the letter T. There is no
            ''' unprefixed Income field in this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TIncomeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTIncome
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTRealisedGain
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainFXColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTRealisedGainFX
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    ' TUnrealisedGainsStock and UnrealisedGainsStock are different columns, as are
                    ' TUnrealisedGainsExchg and UnrealisedGainsExchg. Only the leading letter T
                    ' tells them apart, so a lookup by name string is easy to mistype.
                    Return Me.columnTUnrealisedGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTUnrealisedGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            ''' <summary>
            ''' CheckValReturnColumn returns this column reference without any computation.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            ''' <summary>
            ''' To keep an expression string in step with the column, build it from the column
            ''' itself. For example, Compute("SUM(" &amp; RatioColumn.ColumnName &amp; ")", "")
            ''' reads the current name at run time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            ''' <summary>
            ''' PriceCurrColumn is the only currency-named column that has a property in this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            ''' <summary>
            ''' PurchaseYTMColumn and ValueYTMColumn are two of the three YTM columns. AmortYTM has
            ''' no property in this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            ''' <summary>
            ''' DRAccruedIntColumn and CRAccruedIntColumn return their own fields. row.IsNull with
            ''' either one tests that side alone.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            ''' <summary>
            ''' DRAmortAccreColumn returns the upper-case DR field, not DrAmortAccreFX.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' DRDiminutionColumn and CRDiminutionColumn follow the same pattern as the gains and
            ''' accrued-interest pairs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' qBankAccNoColumn returns this field unchanged on every call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' qIntSectorColumn returns the unsuffixed sector field, not qIntSector1.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBoard
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    ' LCD and NCD are separate from the dtLCD and dtNCD columns declared among the
                    ' fields. Each pair has four distinct names and four distinct columns.
                    Return Me.columnLCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' BndCalc_cColumn keeps the underscore from its field name, so the member must be
            ''' spelled with it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' ExPreAcqColumn and ExPreAcqSCColumn return two different columns. The SC suffix is
            ''' the only difference in name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
            ''' <summary>
            ''' vaHedgeTagKeyColumn returns the column object, and its ColumnName supplies the
            ''' string that DataView.Sort needs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            ''' <summary>
            ''' iMultiEvtFlagColumn keeps the lower-case i prefix of its field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As Global.System.Data.DataColumn
                Get
                    ' fPriceMultiple and fPriceMultiple1 are separate columns. This property
                    ' returns the unsuffixed one.
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            ''' <summary>
            ''' fRefPriceColumn is independent of fPriceMultipleColumn just above it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            ''' <summary>
            ''' iDeltaColumn returns its field as is.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniDelta
                End Get
            End Property
            
            ''' <summary>
            ''' ValFlagColumn returns the ValFlag field. ValMethod and ValMethod1 are not reached
            ''' through this property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' Like every Column property in this table, this one carries
                    ' DebuggerNonUserCode. With Just My Code turned on, the debugger steps over
                    ' these getters instead of stopping in them.
                    Return Me.columnValFlag
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
