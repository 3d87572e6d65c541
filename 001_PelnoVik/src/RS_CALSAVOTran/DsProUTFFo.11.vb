' Declares typed DataSet tables for the DsProUTFFo data set: one table with a single Msg column
' and one with seven columns keyed on qUTFTrnID. Each table builds its columns in InitClass when
' it is constructed fresh. InitVars instead looks the columns up by name after cloning or
' deserialization, and the typed accessors read those fields. Row changes flow through the base
' DataTable handlers first and are then re-raised as typed events only when a handler is attached.
' GetTypedTableSchema describes each table for XML serialization and adds the data set schema to
' the caller's set only when no matching schema is already there.
Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits System.Data.DataSet
    
    Partial Public Class spAutoCreateMaturedFundOPOrderDataTable
        Inherits System.Data.TypedTableBase(Of spAutoCreateMaturedFundOPOrderRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the base table has processed the deletion, with the row
        ''' cast to the typed row class.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spAutoCreateMaturedFundOPOrderRowDeleted As spAutoCreateMaturedFundOPOrderRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow or NewspAutoCreateMaturedFundOPOrderRow and
        ''' must not already belong to a table, otherwise Rows.Add throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspAutoCreateMaturedFundOPOrderRow(ByVal row As spAutoCreateMaturedFundOPOrderRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspAutoCreateMaturedFundOPOrderRow(ByVal Msg As String) As spAutoCreateMaturedFundOPOrderRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds.
            Dim rowspAutoCreateMaturedFundOPOrderRow As spAutoCreateMaturedFundOPOrderRow = CType(Me.NewRow,spAutoCreateMaturedFundOPOrderRow)
            ' The array holds one value because Msg is this table's only column, and ItemArray
            ' assigns values by column position.
            Dim columnValuesArray() As Object = New Object() {Msg}
            rowspAutoCreateMaturedFundOPOrderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspAutoCreateMaturedFundOPOrderRow)
            Return rowspAutoCreateMaturedFundOPOrderRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone copies the schema into a new instance from CreateInstance; InitVars
            ' then makes columnMsg refer to the clone's own Msg column.
            Dim cln As spAutoCreateMaturedFundOPOrderDataTable = CType(MyBase.Clone,spAutoCreateMaturedFundOPOrderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' Lets the base table create copies of the typed class rather than a plain DataTable.
            Return New spAutoCreateMaturedFundOPOrderDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks the column up by name; if no column named Msg exists, the field becomes
            ' Nothing.
            Me.columnMsg = MyBase.Columns("Msg")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Msg is a string element column. It is ReadOnly, so once a row is in the table its
            ' value cannot be changed through that row.
            Me.columnMsg = New System.Data.DataColumn("Msg", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg)
            Me.columnMsg.ReadOnly = true
            ' A string longer than 45 characters is rejected when assigned, for example a
            ' 46-character message.
            Me.columnMsg.MaxLength = 45
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspAutoCreateMaturedFundOPOrderRow() As spAutoCreateMaturedFundOPOrderRow
            ' Returns a detached row that has not been added yet; pass it to
            ' AddspAutoCreateMaturedFundOPOrderRow to store it.
            Return CType(Me.NewRow,spAutoCreateMaturedFundOPOrderRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' Every row the table creates comes through here, which is why casts to the typed row
            ' class elsewhere hold.
            Return New spAutoCreateMaturedFundOPOrderRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class this table holds.
            Return GetType(spAutoCreateMaturedFundOPOrderRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base handler runs first so its own listeners and bookkeeping see the change
            ' before the typed event does.
            MyBase.OnRowChanged(e)
            ' The check on the backing event field skips building event arguments when nobody has
            ' subscribed.
            If (Not (Me.spAutoCreateMaturedFundOPOrderRowChangedEvent) Is Nothing) Then
                RaiseEvent spAutoCreateMaturedFundOPOrderRowChanged(Me, New spAutoCreateMaturedFundOPOrderRowChangeEvent(CType(e.Row,spAutoCreateMaturedFundOPOrderRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Same pattern for the changing phase, which fires before the change is committed, so
            ' a handler that throws here stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.spAutoCreateMaturedFundOPOrderRowChangingEvent) Is Nothing) Then
                RaiseEvent spAutoCreateMaturedFundOPOrderRowChanging(Me, New spAutoCreateMaturedFundOPOrderRowChangeEvent(CType(e.Row,spAutoCreateMaturedFundOPOrderRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised after deletion; the row is then in the Deleted state, so reading its current
            ' values throws.
            MyBase.OnRowDeleted(e)
            If (Not (Me.spAutoCreateMaturedFundOPOrderRowDeletedEvent) Is Nothing) Then
                RaiseEvent spAutoCreateMaturedFundOPOrderRowDeleted(Me, New spAutoCreateMaturedFundOPOrderRowChangeEvent(CType(e.Row,spAutoCreateMaturedFundOPOrderRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Fires before the row is marked deleted, while its values are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.spAutoCreateMaturedFundOPOrderRowDeletingEvent) Is Nothing) Then
                RaiseEvent spAutoCreateMaturedFundOPOrderRowDeleting(Me, New spAutoCreateMaturedFundOPOrderRowChangeEvent(CType(e.Row,spAutoCreateMaturedFundOPOrderRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespAutoCreateMaturedFundOPOrderRow(ByVal row As spAutoCreateMaturedFundOPOrderRow)
            ' Rows.Remove takes the row out of the table entirely instead of marking it Deleted,
            ' so no pending delete remains for an adapter to send.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds the complex type that XML serialization uses for this table: an open sequence
            ' plus two fixed attributes naming the data set namespace and the table type.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway data set instance, used only to read its namespace and serializable
            ' schema.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' Allows any number of elements from the XML Schema namespace, from zero upward,
            ' validated laxly.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' Requires at least one element from the diffgram namespace, which carries the table's
            ' row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed to the data set's namespace, so a reader can match the type to the right data
            ' set.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spAutoCreateMaturedFundOPOrderDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The data set's own schema, which has to appear in the caller's set exactly once.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when the set already holds schemas under the same target namespace does the
            ' code compare them, to avoid adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The data set schema is written once into s1; each candidate is written into
                    ' s2 for a byte comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clears s2 so that bytes from the previous candidate do not remain before
                        ' the next one is written.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A different length means a different schema, so the byte scan is skipped
                        ' for that candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams while their bytes agree; the loop stops at the
                            ' first difference or when s1 is exhausted.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the existing schema is
                            ' kept and the type is returned without adding another.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on both the early return and the normal path, so both buffers are
                    ' closed either way.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched; the data set schema
            ' is added so the type's references resolve.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spUTFExecuteModuleDataTable
        Inherits System.Data.TypedTableBase(Of spUTFExecuteModuleRow)
        
        ''' <summary>
        ''' Each column field is set by InitClass on a freshly built table, or by InitVars after
        ''' cloning or deserialization; the matching Column properties return these fields.
        ''' </summary>
        Private columnqUTFTrnID As System.Data.DataColumn
        
        Private columnqUploadID As System.Data.DataColumn
        
        Private columnMsg As System.Data.DataColumn
        
        Private columnErrMsg As System.Data.DataColumn
        
        Private columnPassFlag As System.Data.DataColumn
        
        Private columnqMasterID As System.Data.DataColumn
        
        Private columnqEventID As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before the columns are built; the name is what ties this table
            ' to its data set and to XML.
            Me.TableName = "spUTFExecuteModule"
            ' BeginInit and EndInit bracket InitClass so the columns and the primary key
            ' constraint are set up as one initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Copies only table-level settings from another table and adds no columns here.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' data set, so inherited values stay inherited. table.DataSet must not be Nothing, or
            ' these comparisons throw a NullReferenceException.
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
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows from the serialized data, and
            ' InitVars then binds the fields to those columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFTrnIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnqUTFTrnID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUploadIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnqUploadID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MsgColumn() As System.Data.DataColumn
            Get
                Return Me.columnMsg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ErrMsgColumn() As System.Data.DataColumn
            Get
                Return Me.columnErrMsg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PassFlagColumn() As System.Data.DataColumn
            Get
                Return Me.columnPassFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnqEventID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows in the Deleted state.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spUTFExecuteModuleRow
            Get
                ' Indexes by position in Rows; an index outside 0 to Count minus one throws.
                Return CType(Me.Rows(index),spUTFExecuteModuleRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from the table's OnRowChanging override before a change is committed.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFExecuteModuleRowChanging As spUTFExecuteModuleRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after a change is committed.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFExecuteModuleRowChanged As spUTFExecuteModuleRowChangeEventHandler
        
        ''' <summary>
        ''' Raised before a row is marked deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFExecuteModuleRowDeleting As spUTFExecuteModuleRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after a row is marked deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFExecuteModuleRowDeleted As spUTFExecuteModuleRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspUTFExecuteModuleRow(ByVal row As spUTFExecuteModuleRow)
            ' The row must be detached and created by this table; the key rules on qUTFTrnID are
            ' checked when it is added.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspUTFExecuteModuleRow(ByVal qUTFTrnID As String, ByVal qUploadID As String, ByVal Msg As String, ByVal ErrMsg As String, ByVal PassFlag As Integer, ByVal qMasterID As String, ByVal qEventID As String) As spUTFExecuteModuleRow
            Dim rowspUTFExecuteModuleRow As spUTFExecuteModuleRow = CType(Me.NewRow,spUTFExecuteModuleRow)
            ' Values are assigned by position, so this order must match the order in which
            ' InitClass adds the columns: qUTFTrnID, qUploadID, Msg, ErrMsg, PassFlag, qMasterID,
            ' qEventID.
            Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qUploadID, Msg, ErrMsg, PassFlag, qMasterID, qEventID}
            rowspUTFExecuteModuleRow.ItemArray = columnValuesArray
            ' Add throws if qUTFTrnID is Nothing or duplicates an existing row; for example,
            ' adding a second row with the same qUTFTrnID throws a ConstraintException.
            Me.Rows.Add(rowspUTFExecuteModuleRow)
            Return rowspUTFExecuteModuleRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqUTFTrnID(ByVal qUTFTrnID As String) As spUTFExecuteModuleRow
            ' Rows.Find searches the primary key set up by Constraint1 and returns Nothing when no
            ' row has this qUTFTrnID.
            Return CType(Me.Rows.Find(New Object() {qUTFTrnID}),spUTFExecuteModuleRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' After the base clone, InitVars points the seven column fields at the clone's own
            ' columns.
            Dim cln As spUTFExecuteModuleDataTable = CType(MyBase.Clone,spUTFExecuteModuleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' Lets the base table create copies of the typed class rather than a plain DataTable.
            Return New spUTFExecuteModuleDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by exact column name; a column that is missing leaves its field as
            ' Nothing.
            Me.columnqUTFTrnID = MyBase.Columns("qUTFTrnID")
            Me.columnqUploadID = MyBase.Columns("qUploadID")
            Me.columnMsg = MyBase.Columns("Msg")
            Me.columnErrMsg = MyBase.Columns("ErrMsg")
            Me.columnPassFlag = MyBase.Columns("PassFlag")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqEventID = MyBase.Columns("qEventID")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order AddspUTFExecuteModuleRow relies on for ItemArray.
            Me.columnqUTFTrnID = New System.Data.DataColumn("qUTFTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFTrnID)
            Me.columnqUploadID = New System.Data.DataColumn("qUploadID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUploadID)
            Me.columnMsg = New System.Data.DataColumn("Msg", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg)
            Me.columnErrMsg = New System.Data.DataColumn("ErrMsg", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrMsg)
            ' PassFlag is the only non-string column; it holds an Integer.
            Me.columnPassFlag = New System.Data.DataColumn("PassFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassFlag)
            Me.columnqMasterID = New System.Data.DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqEventID = New System.Data.DataColumn("qEventID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventID)
            ' Constraint1 is marked as a primary key, so it also becomes the table's PrimaryKey,
            ' which FindByqUTFTrnID depends on.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqUTFTrnID}, true))
            ' A key value is required and must be unique, matching the primary key constraint
            ' above.
            Me.columnqUTFTrnID.AllowDBNull = false
            Me.columnqUTFTrnID.Unique = true
            ' Keys longer than 19 characters are rejected on assignment; a 20-character key fails.
            Me.columnqUTFTrnID.MaxLength = 19
            Me.columnqUploadID.MaxLength = 50
            ' Int32.MaxValue leaves Msg and ErrMsg with no practical length limit.
            Me.columnMsg.MaxLength = 2147483647
            Me.columnErrMsg.MaxLength = 2147483647
            ' qMasterID and qEventID each accept up to 1000 characters.
            Me.columnqMasterID.MaxLength = 1000
            Me.columnqEventID.MaxLength = 1000
        End Sub
        
    End Class
    
End Class
End Namespace
