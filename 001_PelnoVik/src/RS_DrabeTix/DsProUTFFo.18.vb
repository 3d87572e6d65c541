' Defines two typed DataTables nested in the DsProUTFFo DataSet: one whose 17 columns are all
' non-null and whose rows are keyed uniquely by RSPNo, and one whose columns come in current and
' Last pairs. In the first table, InitClass builds the columns in a fixed order, and
' AddaaUTFRSPCalsavoRow fills them by that position. NewRowFromBuilder makes every new row the
' typed class, which the casts in the add, find and event methods rely on. InitVars re-reads the
' column fields by name after a clone. GetTypedTableSchema supplies the XML schema and adds the
' DataSet schema to the caller's set only when no identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class aaUTFRSPCalsavoDataTable
            Inherits TypedTableBase(Of aaUTFRSPCalsavoRow)
            
            ''' <summary>
            ''' The typed events pass the row already cast to aaUTFRSPCalsavoRow, so handlers need no
            ''' cast of their own.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFRSPCalsavoRowChanged As aaUTFRSPCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row still holds its values, so handlers can read
            ''' them; an exception thrown by a handler stops the delete.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFRSPCalsavoRowDeleting As aaUTFRSPCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after the delete has been applied, when the row is in the Deleted state;
            ''' reading its current values then throws DeletedRowInaccessibleException, so handlers
            ''' must use the Original version.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFRSPCalsavoRowDeleted As aaUTFRSPCalsavoRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaUTFRSPCalsavoRow(ByVal row As aaUTFRSPCalsavoRow)
                ' The row must have been created by this table, normally through
                ' NewaaUTFRSPCalsavoRow. A row that already belongs to a table is rejected by
                ' Rows.Add.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call, firing the typed Changing and Changed
            ''' events with action Add. Any RSPNo already in the table makes the add throw
            ''' ConstraintException. A string longer than its column's MaxLength is rejected when
            ''' the values are set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaUTFRSPCalsavoRow( _
                        ByVal qFundPortfolioCode As String,  _
                        ByVal qUTFStockCode As String,  _
                        ByVal RSPDetailNo As String,  _
                        ByVal RSPNo As String,  _
                        ByVal RSPType As String,  _
                        ByVal RegPayAmt As Decimal,  _
                        ByVal PayCurr As String,  _
                        ByVal PayRefNo As String,  _
                        ByVal qBankAccNo As String,  _
                        ByVal Frequency As Short,  _
                        ByVal StartDate As Date,  _
                        ByVal TerminationDate As Date,  _
                        ByVal RSPDate As Date,  _
                        ByVal LstRSPDate As Date,  _
                        ByVal Inactive As Short,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As aaUTFRSPCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds here.
                Dim rowaaUTFRSPCalsavoRow As aaUTFRSPCalsavoRow = CType(Me.NewRow,aaUTFRSPCalsavoRow)
                ' Positions must match the column order in InitClass. For example, RegPayAmt is
                ' sixth in this array and lands in index 5, the sixth column added, which is typed
                ' Decimal. Reordering either list without the other puts values into the wrong
                ' columns or fails the type conversion.
                Dim columnValuesArray() As Object = New Object() {qFundPortfolioCode, qUTFStockCode, RSPDetailNo, RSPNo, RSPType, RegPayAmt, PayCurr, PayRefNo, qBankAccNo, Frequency, StartDate, TerminationDate, RSPDate, LstRSPDate, Inactive, KeyInDate, KeyInBy}
                ' Setting ItemArray converts and checks each value against its column's type and
                ' MaxLength before the row joins the table.
                rowaaUTFRSPCalsavoRow.ItemArray = columnValuesArray
                ' The unique RSPNo constraint and the non-null rule are checked here, so a failure
                ' leaves the row detached and the table unchanged.
                Me.Rows.Add(rowaaUTFRSPCalsavoRow)
                Return rowaaUTFRSPCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByRSPNo(ByVal RSPNo As String) As aaUTFRSPCalsavoRow
                ' Rows.Find searches on the primary key, which is RSPNo because of the constraint
                ' built in InitClass. It returns Nothing when no row matches, and matching follows
                ' the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {RSPNo}),aaUTFRSPCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but not the rows. InitVars then points the
                ' typed column fields at the clone's own columns, so the typed column accessors on
                ' the copy refer to its columns rather than to this table's.
                Dim cln As aaUTFRSPCalsavoDataTable = CType(MyBase.Clone,aaUTFRSPCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Gives base operations such as Clone and Copy an instance of this typed class
                ' rather than a plain DataTable.
                Return New aaUTFRSPCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup is by column name, so every name here must match the one given in
                ' InitClass. A name that isn't found yields Nothing for that field instead of an
                ' error.
                Me.columnqFundPortfolioCode = MyBase.Columns("qFundPortfolioCode")
                Me.columnqUTFStockCode = MyBase.Columns("qUTFStockCode")
                Me.columnRSPDetailNo = MyBase.Columns("RSPDetailNo")
                Me.columnRSPNo = MyBase.Columns("RSPNo")
                Me.columnRSPType = MyBase.Columns("RSPType")
                Me.columnRegPayAmt = MyBase.Columns("RegPayAmt")
                Me.columnPayCurr = MyBase.Columns("PayCurr")
                Me.columnPayRefNo = MyBase.Columns("PayRefNo")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnFrequency = MyBase.Columns("Frequency")
                Me.columnStartDate = MyBase.Columns("StartDate")
                Me.columnTerminationDate = MyBase.Columns("TerminationDate")
                Me.columnRSPDate = MyBase.Columns("RSPDate")
                Me.columnLstRSPDate = MyBase.Columns("LstRSPDate")
                Me.columnInactive = MyBase.Columns("Inactive")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Columns.Add calls fixes each column's position, which
                ' AddaaUTFRSPCalsavoRow depends on when it assigns ItemArray.
                Me.columnqFundPortfolioCode = New DataColumn("qFundPortfolioCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundPortfolioCode)
                Me.columnqUTFStockCode = New DataColumn("qUTFStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFStockCode)
                Me.columnRSPDetailNo = New DataColumn("RSPDetailNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSPDetailNo)
                Me.columnRSPNo = New DataColumn("RSPNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSPNo)
                Me.columnRSPType = New DataColumn("RSPType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSPType)
                Me.columnRegPayAmt = New DataColumn("RegPayAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRegPayAmt)
                Me.columnPayCurr = New DataColumn("PayCurr", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayCurr)
                Me.columnPayRefNo = New DataColumn("PayRefNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayRefNo)
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnFrequency = New DataColumn("Frequency", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFrequency)
                Me.columnStartDate = New DataColumn("StartDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStartDate)
                Me.columnTerminationDate = New DataColumn("TerminationDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTerminationDate)
                Me.columnRSPDate = New DataColumn("RSPDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSPDate)
                Me.columnLstRSPDate = New DataColumn("LstRSPDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLstRSPDate)
                Me.columnInactive = New DataColumn("Inactive", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInactive)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes RSPNo the table's primary key, which is what FindByRSPNo
                ' searches on. Adding or editing a row so that two rows share an RSPNo throws
                ' ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnRSPNo}, true))
                ' Every column in this table rejects DBNull. Each value passed to
                ' AddaaUTFRSPCalsavoRow must therefore be set, and a row built with NewaaUTFRSPCalsavoRow
                ' must have every column filled before it is added.
                Me.columnqFundPortfolioCode.AllowDBNull = false
                ' MaxLength limits apply only to the String columns; a longer value is rejected
                ' when it is assigned, not truncated.
                Me.columnqFundPortfolioCode.MaxLength = 15
                Me.columnqUTFStockCode.AllowDBNull = false
                Me.columnqUTFStockCode.MaxLength = 50
                Me.columnRSPDetailNo.AllowDBNull = false
                Me.columnRSPDetailNo.MaxLength = 50
                Me.columnRSPNo.AllowDBNull = false
                ' Agrees with the primary-key constraint above, so RSPNo stays both unique and
                ' non-null.
                Me.columnRSPNo.Unique = true
                Me.columnRSPNo.MaxLength = 50
                Me.columnRSPType.AllowDBNull = false
                Me.columnRSPType.MaxLength = 50
                ' RegPayAmt is Decimal and has no length limit; only its presence is enforced.
                Me.columnRegPayAmt.AllowDBNull = false
                Me.columnPayCurr.AllowDBNull = false
                ' PayCurr accepts at most three characters.
                Me.columnPayCurr.MaxLength = 3
                Me.columnPayRefNo.AllowDBNull = false
                Me.columnPayRefNo.MaxLength = 50
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnFrequency.AllowDBNull = false
                Me.columnStartDate.AllowDBNull = false
                Me.columnTerminationDate.AllowDBNull = false
                Me.columnRSPDate.AllowDBNull = false
                Me.columnLstRSPDate.AllowDBNull = false
                Me.columnInactive.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy accepts at most 20 characters, like qBankAccNo.
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaUTFRSPCalsavoRow() As aaUTFRSPCalsavoRow
                ' Returns a detached row that is not yet in Rows. Its columns have no defaults, so
                ' each one is DBNull until it is set, and adding the row before every column is
                ' filled throws NoNullAllowedException.
                Return CType(Me.NewRow,aaUTFRSPCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Makes NewRow return the typed row class, which the CType calls in
                ' AddaaUTFRSPCalsavoRow and NewaaUTFRSPCalsavoRow depend on.
                Return New aaUTFRSPCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class to use when it builds typed row arrays.
                Return GetType(aaUTFRSPCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers are notified
                ' before typed ones. The typed event is raised only when it has subscribers, which
                ' saves creating the event argument otherwise.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaUTFRSPCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaUTFRSPCalsavoRowChanged(Me, New aaUTFRSPCalsavoRowChangeEvent(CType(e.Row,aaUTFRSPCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Fires before an add or edit is committed; an exception thrown by a handler here
                ' cancels the change and propagates to the caller.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaUTFRSPCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaUTFRSPCalsavoRowChanging(Me, New aaUTFRSPCalsavoRowChangeEvent(CType(e.Row,aaUTFRSPCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The cast holds because every row in this table was created through
                ' NewRowFromBuilder.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaUTFRSPCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaUTFRSPCalsavoRowDeleted(Me, New aaUTFRSPCalsavoRowChangeEvent(CType(e.Row,aaUTFRSPCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' The row is still readable at this point, unlike in the Deleted event that
                ' follows.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaUTFRSPCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaUTFRSPCalsavoRowDeleting(Me, New aaUTFRSPCalsavoRowChangeEvent(CType(e.Row,aaUTFRSPCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaUTFRSPCalsavoRow(ByVal row As aaUTFRSPCalsavoRow)
                ' Rows.Remove detaches the row at once instead of marking it Deleted, so the row
                ' is no longer tracked as a pending deletion. A row that isn't in this table makes
                ' the call throw.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Named by the XmlSchemaProviderAttribute on typed tables for XML serialization.
                ' It returns a complex type whose content is any number of inline XML Schema
                ' elements followed by one diffgram element. Its fixed attributes name the DataSet
                ' namespace and this table's type. The DataSet schema is also registered in xs as
                ' a side effect.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Permits zero or more inline schema elements in the serialized form, validated
                ' laxly.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Requires at least one diffgram element; MaxOccurs keeps its default of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Uses the namespace of a fresh DsProUTFFo, so the fixed value matches the
                ' DataSet's namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaUTFRSPCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is needed only when xs already holds a schema for the same target
                ' namespace; otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1. Each candidate is then
                        ' written into s2, which is emptied with SetLength(0) for every candidate
                        ' so the two streams can be compared byte for byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot match, so the byte loop runs only
                            ' for equal lengths.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or at the
                                ' first unequal byte. For example, two 100-byte streams that
                                ' differ at the 40th byte stop with s1.Position at 40, not 100, so
                                ' that candidate is not a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' An identical schema is already in xs, so the type is returned
                                ' without adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with this namespace exists or none was byte-identical, so
                ' xs can end up with more than one schema under the same namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_UTFGetStockPriceDataTable
            Inherits TypedTableBase(Of sp_UTFGetStockPriceRow)
            
            ''' <summary>
            ''' Column fields back the read-only Column properties below. They are set from
            ''' InitClass in the public constructor and by InitVars in the deserializing
            ''' constructor.
            ''' </summary>
            Private columnqStockCode As DataColumn
            
            Private columnValueDate As DataColumn
            
            Private columnLastValueDate As DataColumn
            
            Private columnBuyPrice As DataColumn
            
            Private columnLastBuyPrice As DataColumn
            
            Private columnRedeemPrice As DataColumn
            
            Private columnLastRedeemPrice As DataColumn
            
            Private columnValuePrice As DataColumn
            
            Private columnLastValuePrice As DataColumn
            
            Private columnValuePrice12D As DataColumn
            
            Private columnLastValuePrice12D As DataColumn
            
            Private columnHWM As DataColumn
            
            Private columnLastHWM As DataColumn
            
            Private columnGrossPerfFeePrice As DataColumn
            
            Private columnLastGrossPerfFeePrice As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass so that table-level settings are applied
                ' together once all the columns exist.
                MyBase.New
                Me.TableName = "sp_UTFGetStockPrice"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' Copies table-level settings only; no columns or rows come across. The table
                ' passed in must belong to a DataSet, because each comparison reads table.DataSet.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrides its DataSet's value, so a value the source merely inherits is left to
                ' this table's own default.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two different instances of the
                ' same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns and rows from the serialized data;
                ' InitVars then binds the column fields to those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the field bound by InitClass or InitVars, for use in
            ''' expressions, bindings or direct row indexing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastValueDateColumn() As DataColumn
                Get
                    Return Me.columnLastValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyPriceColumn() As DataColumn
                Get
                    Return Me.columnBuyPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastBuyPriceColumn() As DataColumn
                Get
                    Return Me.columnLastBuyPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RedeemPriceColumn() As DataColumn
                Get
                    Return Me.columnRedeemPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastRedeemPriceColumn() As DataColumn
                Get
                    Return Me.columnLastRedeemPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValuePriceColumn() As DataColumn
                Get
                    Return Me.columnValuePrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastValuePriceColumn() As DataColumn
                Get
                    Return Me.columnLastValuePrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValuePrice12DColumn() As DataColumn
                Get
                    Return Me.columnValuePrice12D
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastValuePrice12DColumn() As DataColumn
                Get
                    Return Me.columnLastValuePrice12D
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HWMColumn() As DataColumn
                Get
                    Return Me.columnHWM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastHWMColumn() As DataColumn
                Get
                    Return Me.columnLastHWM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossPerfFeePriceColumn() As DataColumn
                Get
                    Return Me.columnGrossPerfFeePrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastGrossPerfFeePriceColumn() As DataColumn
                Get
                    Return Me.columnLastGrossPerfFeePrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted that are still
                    ' waiting for AcceptChanges. Browsable(False) hides the property from designer
                    ' property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UTFGetStockPriceRow
                Get
                    ' As the Default property, this allows table(i) indexing. An index outside 0
                    ' to Count - 1 throws from the DataRowCollection, and the cast gives back the
                    ' typed row without any checks of its own.
                    Return CType(Me.Rows(index),sp_UTFGetStockPriceRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
