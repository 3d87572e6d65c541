' Holds the row-event plumbing, row removal and XML schema provider for the
' sp_UpdateBNDStagePdfHst typed table, followed by the column fields, constructors, column
' accessors, row count, indexer and events of the pvLorvoVexPositionMstHstSelectCurrentGENHolding
' typed table, both nested in the DsProGenBo DataSet. Row notifications flow from the base
' DataTable into the overrides, which call the base first and then re-raise a typed event carrying
' the row cast to the table's row class. GetTypedTableSchema builds a complex type describing the
' table and registers the DataSet schema in the caller's XmlSchemaSet, unless a schema with the
' same serialized bytes is already there. The default constructor must bracket InitClass between
' BeginInit and EndInit. The serialization constructor calls only InitVars. Option Strict Off
' permits implicit narrowing conversions and late binding throughout the file.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_Accounting
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_UpdateBNDStagePdfHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_UpdateBNDStagePdfHstRow)
            
            ''' <summary>
            ''' Calls the base first, so the untyped DataTable.RowChanged event reaches its
            ''' listeners before the typed event. The cast of e.Row throws if a row of another class
            ''' ever reaches this table, so rows must come from this table's own row factory.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' VB gives every event a hidden backing delegate field named with an Event suffix,
                ' and that field is Nothing while no handler is attached; testing it first skips
                ' building the event-args object when nobody is listening.
                If (Not (Me.sp_UpdateBNDStagePdfHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateBNDStagePdfHstRowChanged(Me, New sp_UpdateBNDStagePdfHstRowChangeEvent(CType(e.Row,sp_UpdateBNDStagePdfHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed. The base call comes first, and an exception
            ''' thrown by any handler, untyped or typed, propagates out to the code that made the
            ''' change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Same listener test as in OnRowChanged. e.Action is passed through unchanged, so
                ' handlers can tell an add from a change or a commit.
                If (Not (Me.sp_UpdateBNDStagePdfHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateBNDStagePdfHstRowChanging(Me, New sp_UpdateBNDStagePdfHstRowChangeEvent(CType(e.Row,sp_UpdateBNDStagePdfHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row has been marked deleted. The row's current values can no longer
            ''' be read at that point; a handler that needs them must ask for
            ''' DataRowVersion.Original.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The typed event fires only after the base OnRowDeleted has run, so untyped
                ' RowDeleted listeners always see the deletion first.
                If (Not (Me.sp_UpdateBNDStagePdfHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateBNDStagePdfHstRowDeleted(Me, New sp_UpdateBNDStagePdfHstRowChangeEvent(CType(e.Row,sp_UpdateBNDStagePdfHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the delete takes effect, while the row's current values are still
            ''' readable; this is the last point at which a handler can inspect them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' A handler that throws here stops the delete from completing, because the base
                ' OnRowDeleting has already run and the exception leaves this override.
                If (Not (Me.sp_UpdateBNDStagePdfHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateBNDStagePdfHstRowDeleting(Me, New sp_UpdateBNDStagePdfHstRowChangeEvent(CType(e.Row,sp_UpdateBNDStagePdfHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row from the collection outright instead of only marking it
            ''' Deleted, so a data adapter later sees no pending delete for it. It still raises the
            ''' deleting and deleted notifications above, and passing a row that is not in this
            ''' table throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_UpdateBNDStagePdfHstRow(ByVal row As sp_UpdateBNDStagePdfHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table for the XmlSchemaSet passed in
            ''' xs, and makes sure the whole DsProGenBo schema is present in that set. The returned
            ''' type holds a sequence of two wildcards and two fixed attributes that name the
            ''' DataSet namespace and this table class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema; no rows or tables of it are touched.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard admits elements from the XML Schema namespace, so an inline
                ' schema can precede the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 together with the MaxOccurs below lets the inline schema be absent
                ' or repeated any number of times.
                any1.MinOccurs = New Decimal(0)
                ' XmlSchemaParticle represents an unbounded maxOccurs as Decimal.MaxValue, so this
                ' is the object-model form of maxOccurs="unbounded".
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates the wildcard content only when a schema for it is known
                ' and accepts it otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard admits the diffgram element that carries the table's rows
                ' and row states.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 makes the diffgram element required
                ' exactly once, after any inline schema.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed attribute value means instance documents must carry exactly the
                ' DataSet's namespace, which ties the serialized table to its DataSet.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Fixes tableTypeName to this class's name, so a reader of the schema can tell
                ' which typed table the type stands for.
                attribute2.FixedValue = "sp_UpdateBNDStagePdfHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This is the full DsProGenBo schema, not a schema for this table alone, so every
                ' table in the DataSet shares the one registration made below.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set holds nothing under this target namespace there is nothing to
                ' compare, and control drops straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is serialized once into s1. Each existing schema in
                        ' the same namespace is written into s2, which SetLength(0) empties before
                        ' each reuse so earlier bytes never linger.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first rejects most non-matching schemas without a
                            ' byte scan; for example, a 100-byte s1 and a 98-byte s2 move straight
                            ' on to the next schema.
                            If (s1.Length = s2.Length) Then
                                ' Both streams must be rewound after writing, because Write leaves
                                ' the position at the end and ReadByte would otherwise return -1
                                ' at once.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' AndAlso tests the end of s1 before reading, so no byte is read
                                ' past the end. The loop stops either at the end of s1 or when a
                                ' pair of bytes differs. Example: for two equal 3-byte streams it
                                ' reads three pairs and leaves s1.Position at 3; if the first
                                ' bytes differ it stops with s1.Position at 1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as an identical schema already
                                ' in the set, so the method returns at once and does not add a
                                ' second copy.
                                If (s1.Position = s1.Length) Then
                                    ' Returning from inside the Try still runs the Finally block,
                                    ' so both memory streams are closed on this path as well.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally closes both streams whatever the outcome: a match, no match, or
                        ' an exception thrown by Write or by the enumeration.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or when no existing schema in that
                ' namespace matched the serialized bytes; in both cases the DataSet schema is
                ' added to the caller's set before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow)
            
            ''' <summary>
            ''' Each column field is returned unchanged by its matching ...Column property below, so
            ''' the property yields Nothing until something assigns the field.
            ''' </summary>
            Private columnqMasterFlag As Global.System.Data.DataColumn
            
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Like every other column field, this one is read only through its property. A field
            ''' that is left unassigned makes any row access through that property fail, not just
            ''' this getter.
            ''' </summary>
            Private columnParcelID As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnMarketValueDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Field names keep the table's column names exactly as they are, including lower-case
            ''' prefixes such as q, i and f, so renaming a field does not rename its column.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnBookValue As Global.System.Data.DataColumn
            
            Private columnBookValue1Int As Global.System.Data.DataColumn
            
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnLastMarketValue As Global.System.Data.DataColumn
            
            Private columnAccruedInterest As Global.System.Data.DataColumn
            
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            Private columnUTFlag As Global.System.Data.DataColumn
            
            Private columnPurchaseYTM As Global.System.Data.DataColumn
            
            Private columnValueYTM As Global.System.Data.DataColumn
            
            Private columnPriceCurr As Global.System.Data.DataColumn
            
            Private columnStockCurrency As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columniCalcMethod As Global.System.Data.DataColumn
            
            Private columnBasis As Global.System.Data.DataColumn
            
            Private columnFrequency As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnfIntRate As Global.System.Data.DataColumn
            
            Private columnPaymentFormula As Global.System.Data.DataColumn
            
            Private columnqInvType As Global.System.Data.DataColumn
            
            Private columnValMethod As Global.System.Data.DataColumn
            
            Private columnDerTypeDesc As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The default constructor names the table before InitClass runs, and
                ' BeginInit/EndInit around InitClass defer the table's initialization work until
                ' EndInit, so InitClass can set up the table in any order.
                MyBase.New
                Me.TableName = "pvLorvoVexPositionMstHstSelectCurrentGENHolding"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an untyped table, with no columns and no rows.
            ''' table.DataSet must not be Nothing, because each comparison below reads it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when the source table overrides its DataSet's
                ' setting, so a table that merely inherits the DataSet value keeps inheriting it
                ' here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names. For example, "en-US" on both the
                ' table and the DataSet compares equal, and Locale stays inherited.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same rule: it is set only when the source table differs
                ' from its DataSet.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since they have no
                ' DataSet-level default to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the table's structure from the serialized data, so
            ''' only InitVars is called afterwards; InitClass is not run, and the columns are not
            ''' built a second time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached DataColumn object rather than looking the column up by name,
            ''' which is useful when passing it to a row indexer or an expression and avoids a
            ''' string lookup on each access.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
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
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' BookValueColumn and BookValue1IntColumn return two separate fields, so code that
            ''' reads one must not assume it gets the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
                Get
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
                    Return Me.columnMarketValueFC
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
            Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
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
            Public ReadOnly Property UTFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUTFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
                Get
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
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iCalcMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniCalcMethod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BasisColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBasis
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFrequency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fIntRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfIntRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentFormulaColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentFormula
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqInvType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValMethod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DerTypeDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDerTypeDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this property from designer property grids. The count equals
            ''' Rows.Count and so includes rows marked Deleted that have not yet been accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default makes the indexer callable as table(i) as well as table.Item(i).
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow
                Get
                    ' An index outside 0 to Count - 1 throws from the Rows collection. The cast
                    ' expects every row to be a pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' VB gives this event a hidden backing field named with an Event suffix, the same kind
            ''' of field the sp_UpdateBNDStagePdfHst overrides test for Nothing before raising.
            ''' Attach handlers with AddHandler, or with WithEvents and Handles.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChanging As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' Shares its handler type with the changing and deleting events, so a single method
            ''' with that signature can handle all three.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChanged As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' Handlers see the row while it can still be read, before the delete takes effect; a
            ''' handler that throws aborts the delete.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowDeleting As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
