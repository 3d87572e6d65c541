' Holds position history rows in typed DataTable classes nested in the DsProGenBo dataset,
' exposing each column as a DataColumn property and each row as a typed row object. InitClass
' builds the first table's seven columns and their rules, while InitVars only rebinds the column
' fields by name, which Clone relies on because the columns already exist by then.
' NewRowFromBuilder, GetRowType and CreateInstance make the base DataTable produce the typed row
' and table classes, and the row event overrides rewrap the base events for typed subscribers.
' GetTypedTableSchema describes the table for XML serialization and adds the dataset schema to the
' caller's schema set unless its comparison finds that schema already there. The second table
' either copies table-level settings from an existing table or restores itself from serialized
' data.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectCurCorpDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectCurCorpRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    ' The field behind this property is assigned in InitClass and reassigned by
                    ' name in InitVars, so it reflects whichever of the two ran last on this
                    ' instance.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    ' Same pattern as the fund code column; the stock code column has a MaxLength
                    ' of 50 set in InitClass.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    ' Returns the face value column, typed Decimal and non-null by InitClass.
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    ' CostSC and CostFC are separate Decimal columns, both required, and sit fifth
                    ' and sixth in the column order used by ItemArray.
                    Return Me.columnCostSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    ' qMasterID is the last column in the order built by InitClass, so it is the
                    ' last value the typed add function puts into ItemArray.
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows still holds rows marked Deleted until AcceptChanges removes them, so
                    ' this count includes them.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectCurCorpRow
                Get
                    ' Rows(index) throws when index is outside 0 to Count - 1; no bounds check is
                    ' made here.
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectCurCorpRow)
                End Get
            End Property
            
            
            
            
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectCurCorpRow(ByVal row As pLorvoVexPositionMstHstSelectCurCorpRow)
                ' DataRowCollection.Add throws if the row already belongs to this or another
                ' table, and enforces the non-null and MaxLength rules set in InitClass.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionMstHstSelectCurCorpRow(ByVal HistoryDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal qMasterID As String) As pLorvoVexPositionMstHstSelectCurCorpRow
                ' NewRow gives a detached row, so Count does not change until the Rows.Add call
                ' below.
                Dim rowpLorvoVexPositionMstHstSelectCurCorpRow As pLorvoVexPositionMstHstSelectCurCorpRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectCurCorpRow)
                ' The array order must match the column order built in InitClass: HistoryDate,
                ' qFundCode, qStockCode, UnitFaceValue, CostSC, CostFC, qMasterID; swapping CostSC
                ' and CostFC here would silently store each cost in the other column.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qFundCode, qStockCode, UnitFaceValue, CostSC, CostFC, qMasterID}
                ' Assigning ItemArray converts and checks each value against its column, so a
                ' qFundCode of 16 characters is rejected at this step rather than at Add.
                rowpLorvoVexPositionMstHstSelectCurCorpRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexPositionMstHstSelectCurCorpRow)
                Return rowpLorvoVexPositionMstHstSelectCurCorpRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the schema but not the rows, and it gets its new instance
                ' from CreateInstance, which is why the cast to the typed table holds.
                Dim cln As pLorvoVexPositionMstHstSelectCurCorpDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectCurCorpDataTable)
                ' Rebinds the clone's column fields to the clone's own columns by name, so its
                ' column properties return its columns rather than the source table's.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone and Copy call this to get a fresh table; returning a plain
                ' DataTable instead would make the cast in Clone fail.
                Return New pLorvoVexPositionMstHstSelectCurCorpDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns(name) returns Nothing for an unknown name, so a renamed or missing
                ' column leaves its field Nothing here instead of throwing, and the error only
                ' appears later when the property is used.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this exact order, which fixes the positions used by
                ' ItemArray in the typed add function; each is a plain element column with no
                ' expression.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                ' No column accepts DBNull. A row made with
                ' NewpLorvoVexPositionMstHstSelectCurCorpRow needs every column set before it is
                ' added, or Rows.Add throws.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' Fund codes hold at most 15 characters; a 16-character code is rejected when
                ' assigned to the row.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                ' Stock codes hold at most 50 characters, checked when the value is set.
                Me.columnqStockCode.MaxLength = 50
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' qMasterID holds at most 100 characters; the Decimal and Date columns have no
                ' length limit.
                Me.columnqMasterID.MaxLength = 100
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectCurCorpRow() As pLorvoVexPositionMstHstSelectCurCorpRow
                ' The row starts detached with default values, so it is not counted or raised in
                ' events until it is passed to the add method.
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectCurCorpRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This makes NewRow create typed rows. The casts in Item, the add method and
                ' NewpLorvoVexPositionMstHstSelectCurCorpRow rely on it.
                Return New pLorvoVexPositionMstHstSelectCurCorpRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base table uses this type when it creates row arrays, for example in Select,
                ' so those arrays can be cast to arrays of the typed row.
                Return GetType(pLorvoVexPositionMstHstSelectCurCorpRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so plain RowChanged handlers see a change before typed
                ' subscribers do; adding a row raises Changing and then Changed with Action Add.
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when someone has subscribed, so no event object
                ' is built otherwise.
                If (Not (Me.pLorvoVexPositionMstHstSelectCurCorpRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectCurCorpRowChanged(Me, New pLorvoVexPositionMstHstSelectCurCorpRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectCurCorpRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' A handler that throws during the Changing event aborts the change, so the row
                ' keeps its former values or is not added.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectCurCorpRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectCurCorpRowChanging(Me, New pLorvoVexPositionMstHstSelectCurCorpRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectCurCorpRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time this runs the row is in the Deleted state, so a handler reading
                ' e.Row's current column values gets an exception; only the Original version is
                ' still readable.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectCurCorpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectCurCorpRowDeleted(Me, New pLorvoVexPositionMstHstSelectCurCorpRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectCurCorpRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires before the row state changes, so handlers here can still read
                ' current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectCurCorpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectCurCorpRowDeleting(Me, New pLorvoVexPositionMstHstSelectCurCorpRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectCurCorpRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionMstHstSelectCurCorpRow(ByVal row As pLorvoVexPositionMstHstSelectCurCorpRow)
                ' Rows.Remove drops the row outright instead of marking it Deleted, so no pending
                ' delete is left for a later AcceptChanges or update to act on.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the type that XmlSchemaProvider points to: a sequence of two wildcard
                ' elements plus two fixed attributes that name the dataset namespace and this
                ' table type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue marks the schema wildcard as
                ' optional and unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs keeps its default of 1, so exactly one diffgram element is expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Takes the namespace from a new DsProGenBo instance, so the fixed value follows
                ' whatever namespace that dataset sets.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionMstHstSelectCurCorpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Only when the set already has schemas under this target namespace is a duplicate
                ' check needed; otherwise the schema is added directly.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1 and reused for every
                        ' comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written into it, so bytes
                            ' from an earlier, longer candidate never remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rejects a candidate without reading bytes; for
                            ' example a 4,000-byte s1 against a 3,998-byte candidate moves on at
                            ' once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The walk stops at the first differing byte pair or when s1 runs
                                ' out; the loop body is empty because ReadByte on both streams
                                ' advances them.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, and the type is
                                ' returned without adding the schema a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                        Loop
                    Finally
                        ' The Finally block closes both streams even when the Return inside the
                        ' loop exits early.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate matched or the namespace was absent from the set, so
                ' the dataset schema is added here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass so the columns are built under it;
                ' BeginInit and EndInit bracket the column setup as one initialization.
                Me.TableName = "pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Reads table.DataSet, so the source table must belong to a DataSet; the setting
                ' is copied only when the table overrides its dataset, leaving this table to
                ' inherit otherwise.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so a table set to fr-FR inside a dataset
                ' set to en-US has its locale copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally; no columns or rows are
                ' taken from the source table here.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns and rows from the serialized data, so
                ' InitVars only has to bind the column fields to those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As DataColumn
                Get
                    ' Returns the field bound by InitClass or InitVars, which is Nothing until one
                    ' of them has run on this instance.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    ' HistoryDate is also a column of the first table, but each table holds its
                    ' own DataColumn instance.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    ' Returns the ParcelID column field, bound the same way as the other columns
                    ' of this table.
                    Return Me.columnParcelID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    ' Each table keeps its own qMasterID column; the two are not linked by any
                    ' relation built in these classes.
                    Return Me.columnqMasterID
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
