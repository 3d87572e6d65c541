' Defines typed DataTables nested in the DsProGenBo DataSet. The first holds account movement rows
' with ten typed columns: a transaction date, text codes, debit, credit and amount values, a
' description, and who keyed the entry in and when. A fresh table builds its columns in InitClass,
' while a deserialized or cloned table rebinds its cached column fields by name in InitVars; the
' typed accessors, the add helpers and the row events all rely on those fields and on the fixed
' column order. GetTypedTableSchema supplies the XML schema for serialization and adds the DataSet
' schema to the caller's schema set only when an identical copy is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        ''' <summary>
        ''' Serializable allows binary serialization through the protected constructor below, and
        ''' XmlSchemaProvider makes XML serializers call the shared GetTypedTableSchema method for
        ''' this table's schema type instead of inferring one from the public members.
        ''' </summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_GenAccountMovementDataTable
            Inherits TypedTableBase(Of sp_GenAccountMovementRow)
            
            ''' <summary>
            ''' These fields cache the DataColumn objects so the typed accessors avoid a name lookup
            ''' on each call. InitClass sets them on a fresh table and InitVars sets them on a
            ''' deserialized or cloned one; until then they are Nothing.
            ''' </summary>
            Private columnTrnDate As DataColumn
            
            Private columnTranID As DataColumn
            
            Private columnFundCode As DataColumn
            
            Private columnGLCode As DataColumn
            
            Private columnAmountDR As DataColumn
            
            Private columnAmountCR As DataColumn
            
            Private columnAmount As DataColumn
            
            Private columnTranDesc As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GenAccountMovement"
                ' BeginInit and EndInit bracket InitClass so that adding the ten columns and
                ' setting their constraints counts as one initialization of the table.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table without creating any columns, so the
            ''' column fields stay Nothing here. The source table must belong to a DataSet, because
            ''' table.DataSet is dereferenced and a standalone table would raise
            ''' NullReferenceException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source's DataSet, so settings that were merely inherited from the DataSet remain
                ' inherited on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two CultureInfo objects for the
                ' same culture, for example both "en-US", count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without a check because a DataSet has no
                ' value for the table to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrnDateColumn() As DataColumn
                Get
                    Return Me.columnTrnDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranIDColumn() As DataColumn
                Get
                    Return Me.columnTranID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCodeColumn() As DataColumn
                Get
                    Return Me.columnFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As DataColumn
                Get
                    Return Me.columnGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountDRColumn() As DataColumn
                Get
                    Return Me.columnAmountDR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountCRColumn() As DataColumn
                Get
                    Return Me.columnAmountCR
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
            Public ReadOnly Property TranDescColumn() As DataColumn
                Get
                    Return Me.columnTranDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Count mirrors Rows.Count, so it includes rows marked Deleted that have not been
            ''' accepted yet. Browsable(false) hides it from designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The index goes straight to Rows, so an out-of-range value raises the collection's
            ''' own exception. The cast holds because NewRowFromBuilder makes every row of this
            ''' table an sp_GenAccountMovementRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenAccountMovementRow
                Get
                    Return CType(Me.Rows(index),sp_GenAccountMovementRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the overridden OnRowChanging, OnRowChanged,
            ''' OnRowDeleting and OnRowDeleted hooks below, after the base DataTable events of the
            ''' same kind.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenAccountMovementRowChanging As sp_GenAccountMovementRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenAccountMovementRowChanged As sp_GenAccountMovementRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenAccountMovementRowDeleting As sp_GenAccountMovementRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenAccountMovementRowDeleted As sp_GenAccountMovementRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row that already exists. It should come from Newsp_GenAccountMovementRow
            ''' on this table; DataRowCollection.Add rejects a row that belongs to another table or
            ''' that is already in this one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GenAccountMovementRow(ByVal row As sp_GenAccountMovementRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call. The parameters follow the column
            ''' order set up in InitClass, from TrnDate first to KeyInDate last.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GenAccountMovementRow(ByVal TrnDate As  _
                        Date, ByVal TranID As String, ByVal FundCode As String, ByVal GLCode As  _
                        String, ByVal AmountDR As Double, ByVal AmountCR As Double, ByVal Amount As  _
                        Double, ByVal TranDesc As String, ByVal KeyInBy As String, ByVal KeyInDate As  _
                        Date) As sp_GenAccountMovementRow
                Dim rowsp_GenAccountMovementRow As sp_GenAccountMovementRow = CType(Me.NewRow,sp_GenAccountMovementRow)
                ' ItemArray assigns by position, so index 0 goes to TrnDate, index 4 to AmountDR,
                ' index 6 to Amount and index 9 to KeyInDate. Reordering the columns in InitClass
                ' without changing this array would put values into the wrong columns or fail type
                ' conversion.
                Dim columnValuesArray() As Object = New Object() {TrnDate, TranID, FundCode, GLCode, AmountDR, AmountCR, Amount, TranDesc, KeyInBy, KeyInDate}
                rowsp_GenAccountMovementRow.ItemArray = columnValuesArray
                ' The row is added only after its values are set, so the Changing and Changed
                ' events for the Add action see a fully populated row.
                Me.Rows.Add(rowsp_GenAccountMovementRow)
                Return rowsp_GenAccountMovementRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the table structure into a new instance obtained from
                ' CreateInstance. InitVars then points the clone's cached fields at the clone's
                ' own Columns collection, so its accessors don't return this table's columns.
                Dim cln As sp_GenAccountMovementDataTable = CType(MyBase.Clone,sp_GenAccountMovementDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it must create a new table of the same kind,
            ''' for example during Clone, so the result is this typed class and not a plain
            ''' DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GenAccountMovementDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each cached field by column name. The string indexer of DataColumnCollection
            ''' returns Nothing for an unknown name, so if a column is missing or renamed in the
            ''' loaded schema, its accessor returns Nothing instead of raising an error here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTrnDate = MyBase.Columns("TrnDate")
                Me.columnTranID = MyBase.Columns("TranID")
                Me.columnFundCode = MyBase.Columns("FundCode")
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnAmountDR = MyBase.Columns("AmountDR")
                Me.columnAmountCR = MyBase.Columns("AmountCR")
                Me.columnAmount = MyBase.Columns("Amount")
                Me.columnTranDesc = MyBase.Columns("TranDesc")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            ''' <summary>
            ''' Builds the schema of a fresh table. The order in which columns are added sets their
            ''' positions, which the ItemArray in Addsp_GenAccountMovementRow depends on. Each
            ''' column maps to an XML element.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTrnDate = New DataColumn("TrnDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDate)
                Me.columnTranID = New DataColumn("TranID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranID)
                Me.columnFundCode = New DataColumn("FundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCode)
                Me.columnGLCode = New DataColumn("GLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnAmountDR = New DataColumn("AmountDR", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmountDR)
                Me.columnAmountCR = New DataColumn("AmountCR", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmountCR)
                Me.columnAmount = New DataColumn("Amount", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnTranDesc = New DataColumn("TranDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranDesc)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' MaxLength 2147483647 is Integer.MaxValue, which leaves TranID practically
                ' unbounded. The other limits make DataColumn reject longer strings when a value
                ' is assigned; for example, a 16-character FundCode exceeds its limit of 15.
                Me.columnTranID.MaxLength = 2147483647
                Me.columnFundCode.MaxLength = 15
                Me.columnGLCode.MaxLength = 30
                ' Amount is read-only, so once a row is in the table its Amount cannot be changed
                ' through that row; the debit and credit columns stay writable. Double columns
                ' take no MaxLength.
                Me.columnAmount.ReadOnly = true
                Me.columnTranDesc.MaxLength = 500
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's columns and defaults. It belongs to the
            ''' table only after it is passed to Addsp_GenAccountMovementRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GenAccountMovementRow() As sp_GenAccountMovementRow
                Return CType(Me.NewRow,sp_GenAccountMovementRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this through the base class, so every row made by this table is typed,
            ''' which is what the casts in Item, the add helpers and the event hooks rely on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GenAccountMovementRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table produces, so its internal row arrays
            ''' use sp_GenAccountMovementRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_GenAccountMovementRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so plain RowChanged handlers run before the typed
                ' handlers.
                MyBase.OnRowChanged(e)
                ' Checks the event's backing delegate so that no event-args object is created when
                ' nobody has subscribed. e.Action passes the original action, such as Add or
                ' Change, through unchanged.
                If (Not (Me.sp_GenAccountMovementRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GenAccountMovementRowChanged(Me, New sp_GenAccountMovementRowChangeEvent(CType(e.Row,sp_GenAccountMovementRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same pattern for RowChanging: the base handlers run first, then the typed
                ' handlers see the row before the change is committed.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GenAccountMovementRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GenAccountMovementRowChanging(Me, New sp_GenAccountMovementRowChangeEvent(CType(e.Row,sp_GenAccountMovementRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Raised after a row is marked Deleted. The typed handlers receive the same row,
                ' whose current values can no longer be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GenAccountMovementRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GenAccountMovementRowDeleted(Me, New sp_GenAccountMovementRowChangeEvent(CType(e.Row,sp_GenAccountMovementRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before a deletion takes effect; the base handlers run before the typed
                ' ones, matching the other hooks.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GenAccountMovementRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GenAccountMovementRowDeleting(Me, New sp_GenAccountMovementRowChangeEvent(CType(e.Row,sp_GenAccountMovementRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenAccountMovementRow(ByVal row As sp_GenAccountMovementRow)
                ' Rows.Remove takes the row out of the collection entirely instead of marking it
                ' Deleted, so no deleted row is left behind for a later data-adapter update to
                ' process.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table for XmlSchemaProvider. The
            ''' type's content is a sequence that allows any number of XML Schema elements followed
            ''' by a diffgram element, and its attributes fix the DataSet namespace and this table's
            ''' type name. The method also makes sure the DataSet's full schema is present in the
            ''' caller's schema set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is the XmlSchemaAny convention for an unbounded maxOccurs, so
                ' any number of schema elements may appear, including none because MinOccurs is 0.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element, which carries the row data.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GenAccountMovementDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for the DataSet's target namespace, each one
                ' is compared byte for byte with this DataSet's schema. An identical copy ends the
                ' method early, because adding a second schema for the same namespace could clash
                ' when the set is compiled.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1 and serves as the reference
                        ' for every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each candidate, so bytes from the
                            ' previous schema don't remain in the buffer.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths can't be equal, so they are skipped
                            ' without reading. For example, a 1,200-byte candidate is skipped
                            ' against a 1,180-byte reference.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test. The loop ends at the
                                ' first mismatched pair or when s1 is exhausted, and the empty
                                ' body is intentional because the condition does all the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already in the set and the type is returned without adding it
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally closes both streams on every exit, including the early Return
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched, so the DataSet
                ' schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_AccMovementDtlDataTable
            Inherits TypedTableBase(Of sp_AccMovementDtlRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Builds the detail table the same way as the movement table: the name is set
                ' first, then InitClass runs between BeginInit and EndInit.
                MyBase.New
                Me.TableName = "sp_AccMovementDtl"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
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
                ' The base restores the serialized columns and rows, and InitVars then binds the
                ' cached column fields by name for the accessors below.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As DataColumn
                Get
                    ' Returns the cached column field, which is Nothing until it has been
                    ' assigned.
                    Return Me.columnGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrnDateColumn() As DataColumn
                Get
                    Return Me.columnTrnDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranIDColumn() As DataColumn
                Get
                    Return Me.columnTranID
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
