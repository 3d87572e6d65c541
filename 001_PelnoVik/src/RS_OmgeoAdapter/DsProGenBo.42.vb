' Typed DataSet code for two stored-procedure result tables, built on TypedTableBase so rows come
' back as typed row objects. The first table class turns the DataTable deleting notification into
' a typed event, removes typed rows, and gives the XML serializer a schema type. That schema step
' registers the whole DataSet schema in the caller's XmlSchemaSet, and skips it when a
' byte-identical schema is already there. The second table class holds one DataColumn field per
' result column and exposes each through a read-only property. It has three construction paths: a
' fresh table, a copy of another table's settings, and deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
            
            ''' <summary>
            ''' Runs when a row of this table is about to be deleted, and repeats the notification
            ''' as the typed Deleting event so handlers get the typed row. Nothing happens here if
            ''' no handler is attached.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so the untyped RowDeleting event and DataTable's own
                ' handling finish before typed handlers run. Leaving it out would silence the
                ' standard event for every subscriber.
                MyBase.OnRowDeleting(e)
                ' The event's hidden backing field is Nothing while no handler is subscribed.
                ' Checking it first avoids building an event-args object nobody will read.
                If (Not (Me.pvLorvoVexPositionMstHstGetEqtHoldingSelectRowDeletingEvent) Is Nothing) Then
                    ' e.Row is cast to the typed row class, which holds for rows created by this
                    ' table. e.Action is passed through unchanged, so typed handlers see the same
                    ' action the base event reported.
                    RaiseEvent pvLorvoVexPositionMstHstGetEqtHoldingSelectRowDeleting(Me, New pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetEqtHoldingSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the Rows collection outright instead of only marking it
            ''' Deleted. Callers that need the deletion to survive for a later save must use the
            ''' row's Delete instead.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionMstHstGetEqtHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table for XmlSerializer. The type
            ''' allows any number of XML Schema elements, then exactly one diffgram element, plus
            ''' two fixed attributes. As a side effect it makes sure the DataSet's full schema sits
            ''' in xs, at most once per identical copy. The same type object is returned on every
            ''' path.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read the namespace and the
                ' serializable schema. No data is loaded into it.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard admits inline schema elements from the XML Schema namespace.
                ' MinOccurs 0 and MaxOccurs Decimal.MaxValue make it optional and unbounded.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard content only where declarations are available
                ' and accepts the rest unchecked.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard is the diffgram element that carries the row data. MinOccurs
                ' is 1 and MaxOccurs keeps its default of 1, so exactly one is expected.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace attribute ties every instance of this type to the DataSet's
                ' namespace, read from the throwaway instance.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Fixing tableTypeName to the class name lets a reader of the schema tell which
                ' typed table the element stands for.
                attribute2.FixedValue = "pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole DataSet schema, not just this table, is what gets compared and
                ' registered below.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Deduplication is needed only when xs already holds schemas under the same target
                ' namespace. Otherwise control falls straight through to Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Schemas are compared by their serialized bytes. s1 holds this DataSet's
                    ' schema and s2 holds each candidate in turn.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once, before the loop, because it stays
                        ' the same for every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate is written. Otherwise bytes
                            ' left over from a longer earlier schema would stay at the end and
                            ' spoil the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter. Only candidates of the same
                            ' byte count get the byte-by-byte comparison.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because writing left their positions at
                                ' the end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams while bytes match and stops at the first
                                ' mismatch or at the end of s1. The end check comes first through
                                ' AndAlso, so ReadByte is never called past the end. The lengths
                                ' are equal, so s2 cannot run out before s1. For example, with
                                ' 3-byte schemas that differ at the second byte, the loop stops at
                                ' position 2, which is not 3. With identical bytes it reaches
                                ' position 3.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered. The type is returned without
                                ' adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return inside the loop, so both
                        ' memory streams are closed on every exit path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no registered schema matched byte for
                ' byte. In both cases this DataSet's schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow)
            
            ''' <summary>
            ''' One DataColumn field per result column. Each column property returns its field
            ''' as-is, so a property yields Nothing until the field has been assigned.
            ''' </summary>
            Private columnqMasterFlag As DataColumn
            
            Private columnHistoryDate As DataColumn
            
            Private columnParcelID As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            Private columnMarketValueDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnFundName As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnBookValue As DataColumn
            
            Private columnBookValue1Int As DataColumn
            
            Private columnMarketValueSC As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnLastMarketValue As DataColumn
            
            Private columnAccruedInterest As DataColumn
            
            Private columnLCD As DataColumn
            
            Private columnNCD As DataColumn
            
            Private columnUTFlag As DataColumn
            
            Private columnPurchaseYTM As DataColumn
            
            Private columnPriceCurr As DataColumn
            
            Private columnTTLUnit As DataColumn
            
            Private columnNewMarketValueSC As DataColumn
            
            Private columnTotalFreezeUnit As DataColumn
            
            Private columnqInvType As DataColumn
            
            ''' <summary>
            ''' Builds an empty table under the fixed result-set name. TableName is set before
            ''' InitClass, which runs between BeginInit and EndInit so the column setup is done as
            ''' one initialization pass.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings only, not columns or rows, from an existing DataTable.
            ''' The source table must belong to a DataSet, because table.DataSet is read without a
            ''' Nothing check.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity is copied only when the source table overrides its DataSet's
                ' setting. Otherwise this table keeps inheriting from whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, such as a culture name, not by object
                ' identity. Two equal cultures therefore count as no override.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The namespace is copied under the same rule: only when it differs from the
                ' source DataSet's namespace.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because they have no
                ' DataSet-level value to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization path. The base constructor rebuilds the table state from the
            ''' serialization info, and InitVars runs only after that has finished.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns its stored field. Code that looks up columns by name
            ''' should use these properties so it follows the typed layout.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As DataColumn
                Get
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As DataColumn
                Get
                    Return Me.columnUTFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TTLUnitColumn() As DataColumn
                Get
                    Return Me.columnTTLUnit
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NewMarketValueSCColumn() As DataColumn
                Get
                    Return Me.columnNewMarketValueSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalFreezeUnitColumn() As DataColumn
                Get
                    Return Me.columnTotalFreezeUnit
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As DataColumn
                Get
                    Return Me.columnqInvType
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count. Browsable(false) keeps it out of designer property grids.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer over Rows, using a zero-based position. The index is checked by the
            ''' Rows collection, and the element is cast to the typed row class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow
                Get
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed versions of the DataTable row events. Their handlers take the typed row-change
            ''' event args instead of the untyped DataRowChangeEventArgs.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChanging As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChanged As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowDeleting As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowDeleted As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a typed row that was created for this table and not yet added. Rows.Add rejects
            ''' a row that already belongs to this or another table, so build rows from this table
            ''' before adding them.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow)
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
