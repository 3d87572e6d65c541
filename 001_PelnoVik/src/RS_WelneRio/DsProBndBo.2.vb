' Defines strongly typed DataTables nested in the DsProBndBo DataSet, where each table builds its
' own columns and constraints and exposes typed rows, column accessors and row events. For the
' first table, rows enter through AddReverseRepoRDListingDataRow or NewReverseRepoRDListingDataRow
' and are found by their qEventTrxID key. Base DataTable callbacks (NewRowFromBuilder,
' CreateInstance and the OnRow overrides) are overridden so that rows, clones and events all come
' back in the typed forms. GetTypedTableSchema supplies an XML schema for serializers and adds the
' DataSet's schema to the caller's set only when no identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        Partial Public Class ReverseRepoRDListingDataDataTable
            Inherits TypedTableBase(Of ReverseRepoRDListingDataRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base class has handled the change, carrying the
            ''' row cast to the typed row class together with the action that changed it.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ReverseRepoRDListingDataRowChanged As ReverseRepoRDListingDataRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is marked deleted, so handlers can still
            ''' read its current values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ReverseRepoRDListingDataRowDeleting As ReverseRepoRDListingDataRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row's state has become Deleted; reading its
            ''' current values from a handler throws DeletedRowInaccessibleException.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ReverseRepoRDListingDataRowDeleted As ReverseRepoRDListingDataRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddReverseRepoRDListingDataRow(ByVal row As ReverseRepoRDListingDataRow)
                ' The row must be detached and created by this table. Adding it enforces the
                ' primary key on qEventTrxID, so a duplicate key throws ConstraintException and a
                ' null key throws NoNullAllowedException.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddReverseRepoRDListingDataRow(ByVal qEventTrxID As String, ByVal qCPCode As String, ByVal SettCurrency As String, ByVal Rate As Double, ByVal Amount As Decimal, ByVal MaturityDate As Date) As ReverseRepoRDListingDataRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds here.
                Dim rowReverseRepoRDListingDataRow As ReverseRepoRDListingDataRow = CType(Me.NewRow,ReverseRepoRDListingDataRow)
                ' The values must follow the column order fixed in InitClass: qEventTrxID,
                ' qCPCode, SettCurrency, Rate, Amount, MaturityDate. Reordering the parameters or
                ' the columns would silently put values into the wrong fields, or fail on type
                ' conversion.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qCPCode, SettCurrency, Rate, Amount, MaturityDate}
                ' Rate and Amount are read-only columns, but they can still be filled here because
                ' the row has not yet been added to the table. Length and null checks run when the
                ' row is added on the next line.
                rowReverseRepoRDListingDataRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowReverseRepoRDListingDataRow)
                Return rowReverseRepoRDListingDataRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As ReverseRepoRDListingDataRow
                ' Rows.Find searches by primary key and returns Nothing when no row matches, so
                ' callers must test the result. For example, FindByqEventTrxID("A1") on a table
                ' without that key returns Nothing rather than throwing.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),ReverseRepoRDListingDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but not the rows into a table made by
                ' CreateInstance. InitVars then rebinds the column fields to the clone's own
                ' column objects, so typed accessors on the clone do not point at columns from
                ' another table.
                Dim cln As ReverseRepoRDListingDataDataTable = CType(MyBase.Clone,ReverseRepoRDListingDataDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets base operations such as Clone produce this typed table rather than a plain
                ' DataTable.
                Return New ReverseRepoRDListingDataDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by name and must match a name given in InitClass. A name that is
                ' not present makes the indexer return Nothing, and that field stays Nothing.
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnRate = MyBase.Columns("Rate")
                Me.columnAmount = MyBase.Columns("Amount")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order that AddReverseRepoRDListingDataRow relies on
                ' when it fills ItemArray.
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnRate = New DataColumn("Rate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate)
                Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                ' The True argument makes this unique constraint the table's primary key, which
                ' FindByqEventTrxID needs. Setting Unique on the same column afterwards finds the
                ' column already covered and does not add a second constraint.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' A string longer than the MaxLength is rejected when assigned. For example, a
                ' 20-character qEventTrxID throws ArgumentException, and a 4-character
                ' SettCurrency likewise exceeds its limit of 3.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                ' Rate and Amount allow DBNull and are read-only. They can be set only while a row
                ' is still new; once the row is in the table, changing them throws
                ' ReadOnlyException.
                Me.columnRate.ReadOnly = true
                Me.columnAmount.ReadOnly = true
                ' qEventTrxID, qCPCode, SettCurrency and MaturityDate are the required columns;
                ' Rate and Amount are not.
                Me.columnMaturityDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewReverseRepoRDListingDataRow() As ReverseRepoRDListingDataRow
                ' The returned row is detached: it has no effect until it is passed to the
                ' AddReverseRepoRDListingDataRow(row) overload.
                Return CType(Me.NewRow,ReverseRepoRDListingDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Called by the base NewRow, which is how every row this table creates becomes the
                ' typed row class.
                Return New ReverseRepoRDListingDataRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(ReverseRepoRDListingDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call raises the untyped RowChanged event first. The typed event follows
                ' only if something has subscribed, checked through the event's backing delegate
                ' so that no wrapper object is made otherwise.
                MyBase.OnRowChanged(e)
                If (Not (Me.ReverseRepoRDListingDataRowChangedEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoRDListingDataRowChanged(Me, New ReverseRepoRDListingDataRowChangeEvent(CType(e.Row,ReverseRepoRDListingDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged: the base RowChanging fires first, then the typed
                ' changing event if it has handlers.
                MyBase.OnRowChanging(e)
                If (Not (Me.ReverseRepoRDListingDataRowChangingEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoRDListingDataRowChanging(Me, New ReverseRepoRDListingDataRowChangeEvent(CType(e.Row,ReverseRepoRDListingDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Fires after deletion; the row passed on is in the Deleted state.
                MyBase.OnRowDeleted(e)
                If (Not (Me.ReverseRepoRDListingDataRowDeletedEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoRDListingDataRowDeleted(Me, New ReverseRepoRDListingDataRowChangeEvent(CType(e.Row,ReverseRepoRDListingDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before deletion, while the row still holds its current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.ReverseRepoRDListingDataRowDeletingEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoRDListingDataRowDeleting(Me, New ReverseRepoRDListingDataRowChangeEvent(CType(e.Row,ReverseRepoRDListingDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveReverseRepoRDListingDataRow(ByVal row As ReverseRepoRDListingDataRow)
                ' Rows.Remove acts like Delete followed by AcceptChanges. The row leaves the table
                ' with no Deleted record, so a later adapter update will not issue a delete for
                ' it.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the schema type that XML serializers use for this table: an open sequence
                ' of XSD elements, which is the inline schema, followed by one diffgram element.
                ' Two fixed attributes name the DataSet namespace and this table type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProBndBo = New DsProBndBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' Zero up to any number of schema elements are allowed, with lax validation.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' At least one diffgram element is required. Its MaxOccurs is left at the default.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ReverseRepoRDListingDataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's schema is added to the set unless a byte-for-byte identical schema
                ' already exists under the same target namespace. In that case the method returns
                ' early, so repeated calls do not add duplicates.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the serialized DataSet schema once; each candidate is then
                        ' written into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clearing s2 first keeps bytes from an earlier, longer candidate from
                            ' mixing into the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The length check avoids byte comparison when sizes differ. With two
                            ' 500-byte streams that first differ at byte 120, the loop stops with
                            ' s1.Position at 121, not 500, so the search moves to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the existing
                                ' schema is reused and dsSchema is not added.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace has no schema yet or no candidate matched byte for
                ' byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class ReverseRepoREListingDataDataTable
            Inherits TypedTableBase(Of ReverseRepoREListingDataRow)
            
            ''' <summary>
            ''' These column fields are set by InitClass when the table is built, or by InitVars
            ''' after deserialization. The typed accessors read them, so they are Nothing until one
            ''' of those has run.
            ''' </summary>
            Private columnqEventTrxID As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnSettCurrency As DataColumn
            
            Private columnRate As DataColumn
            
            Private columnAmount As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnTotalCollateralValue As DataColumn
            
            Private columnTotalNetMarginValue As DataColumn
            
            Private columnqFacilityID As DataColumn
            
            Private columnNewMarketValue As DataColumn
            
            Private columnThreshold As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before InitClass. BeginInit and EndInit bracket the column
                ' and constraint setup so that it is applied as one initialization.
                MyBase.New
                Me.TableName = "ReverseRepoREListingData"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrides its DataSet's value. Otherwise this table keeps its own default for
                ' that setting.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns and rows from the serialized data.
                ' InitVars runs after it because InitClass is not called on this path, and the
                ' column fields would otherwise stay Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the field bound by InitClass or InitVars, and returns
            ''' Nothing if neither has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RateColumn() As DataColumn
                Get
                    Return Me.columnRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalCollateralValueColumn() As DataColumn
                Get
                    Return Me.columnTotalCollateralValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalNetMarginValueColumn() As DataColumn
                Get
                    Return Me.columnTotalNetMarginValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFacilityIDColumn() As DataColumn
                Get
                    Return Me.columnqFacilityID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NewMarketValueColumn() As DataColumn
                Get
                    Return Me.columnNewMarketValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ThresholdColumn() As DataColumn
                Get
                    Return Me.columnThreshold
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Mirrors Rows.Count. Browsable(False) hides the property from designer
                    ' property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ReverseRepoREListingDataRow
                Get
                    ' The index is zero-based. An index outside 0 to Count - 1 throws
                    ' IndexOutOfRangeException from the row collection.
                    Return CType(Me.Rows(index),ReverseRepoREListingDataRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed changing and changed events wrap the base row events with this table's
            ''' typed row, in the same way as the first table's events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ReverseRepoREListingDataRowChanging As ReverseRepoREListingDataRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ReverseRepoREListingDataRowChanged As ReverseRepoREListingDataRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
