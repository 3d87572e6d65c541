' Defines a strongly typed table for account movement detail rows and the start of a second typed
' table for a trial balance result, both nested in a typed DataSet. A table creates its columns in
' InitClass and rebinds its cached column fields by name in InitVars, which Clone and the
' serialization constructor must call so the column properties point at the new instance's
' columns. Adds, removals and indexer reads go through the base Rows collection and cast to the
' typed row class that NewRowFromBuilder supplies. Base row-change notifications are re-raised as
' typed events, and GetTypedTableSchema registers the DataSet schema in an XmlSchemaSet only when
' no byte-identical copy is already there. Option Strict Off permits implicit narrowing and
' late-bound calls throughout.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class sp_AccMovementDtlDataTable
            Inherits System.Data.TypedTableBase(Of sp_AccMovementDtlRow)
            
            ''' <summary>
            ''' Returns the cached column reference set by InitClass or InitVars; it stays Nothing
            ''' until one of them has run, and InitVars also leaves it Nothing if no column named
            ''' FundCode exists.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountDRColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAmountDR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountCRColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAmountCR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SumDBCRColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSumDBCR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Same value as Rows.Count; Browsable(false) hides it from designers and
                    ' property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_AccMovementDtlRow
                Get
                    ' The cast holds for rows this table creates, because NewRowFromBuilder builds
                    ' them as sp_AccMovementDtlRow; an index outside 0 to Count-1 throws from the
                    ' Rows collection.
                    Return CType(Me.Rows(index),sp_AccMovementDtlRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised by the OnRow* overrides below with the row already cast to the typed row:
            ''' Changing and Deleting before a change is committed, Changed and Deleted after,
            ''' following DataTable's own event order.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccMovementDtlRowChanging As sp_AccMovementDtlRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccMovementDtlRowChanged As sp_AccMovementDtlRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccMovementDtlRowDeleting As sp_AccMovementDtlRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccMovementDtlRowDeleted As sp_AccMovementDtlRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_AccMovementDtlRow(ByVal row As sp_AccMovementDtlRow)
                ' Rows.Add throws if the row belongs to another table or is already in this one,
                ' so pass a row from Newsp_AccMovementDtlRow that has not been added yet.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_AccMovementDtlRow(ByVal GLCode As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal TrnDate As Date, ByVal TranID As String, ByVal FundCode As String, ByVal AmountDR As Double, ByVal AmountCR As Double, ByVal SumDBCR As Double, ByVal Description As String) As sp_AccMovementDtlRow
                Dim rowsp_AccMovementDtlRow As sp_AccMovementDtlRow = CType(Me.NewRow,sp_AccMovementDtlRow)
                ' Values are placed by position, so this order must match the order in which
                ' InitClass adds the columns (GLCode first, Description tenth); reordering either
                ' one would put values in the wrong columns or fail the type conversion.
                Dim columnValuesArray() As Object = New Object() {GLCode, KeyInBy, KeyInDate, TrnDate, TranID, FundCode, AmountDR, AmountCR, SumDBCR, Description}
                rowsp_AccMovementDtlRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_AccMovementDtlRow)
                Return rowsp_AccMovementDtlRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' MyBase.Clone copies the structure into an instance made by CreateInstance, but
                ' that instance's column fields are still empty.
                Dim cln As sp_AccMovementDtlDataTable = CType(MyBase.Clone,sp_AccMovementDtlDataTable)
                ' Rebinding here is what makes the clone's typed column properties return its own
                ' columns rather than Nothing.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Clone and Copy in the base class call this, so they produce this typed table
                ' rather than a plain DataTable.
                Return New sp_AccMovementDtlDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, not created, so this suits tables whose columns
                ' already exist; a name that is not found leaves its field Nothing.
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnTrnDate = MyBase.Columns("TrnDate")
                Me.columnTranID = MyBase.Columns("TranID")
                Me.columnFundCode = MyBase.Columns("FundCode")
                Me.columnAmountDR = MyBase.Columns("AmountDR")
                Me.columnAmountCR = MyBase.Columns("AmountCR")
                Me.columnSumDBCR = MyBase.Columns("SumDBCR")
                Me.columnDescription = MyBase.Columns("Description")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is created and added in a fixed order that sets its ordinal, which
                ' Addsp_AccMovementDtlRow relies on; MappingType.Element makes each value a child
                ' element when the table is written as XML.
                Me.columnGLCode = New System.Data.DataColumn("GLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnTrnDate = New System.Data.DataColumn("TrnDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDate)
                Me.columnTranID = New System.Data.DataColumn("TranID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranID)
                Me.columnFundCode = New System.Data.DataColumn("FundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCode)
                Me.columnAmountDR = New System.Data.DataColumn("AmountDR", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmountDR)
                Me.columnAmountCR = New System.Data.DataColumn("AmountCR", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmountCR)
                Me.columnSumDBCR = New System.Data.DataColumn("SumDBCR", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSumDBCR)
                Me.columnDescription = New System.Data.DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                ' MaxLength makes the table reject longer strings when they are set; 2147483647 is
                ' Integer.MaxValue, so TranID and Description have no practical limit.
                Me.columnGLCode.MaxLength = 30
                Me.columnKeyInBy.MaxLength = 19
                Me.columnTranID.MaxLength = 2147483647
                Me.columnFundCode.MaxLength = 15
                ' Once a row is in the table, assigning a new Description value throws
                ' ReadOnlyException.
                Me.columnDescription.ReadOnly = true
                Me.columnDescription.MaxLength = 2147483647
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_AccMovementDtlRow() As sp_AccMovementDtlRow
                ' The new row is detached and holds default values; it joins the table only when
                ' passed to Addsp_AccMovementDtlRow or Rows.Add.
                Return CType(Me.NewRow,sp_AccMovementDtlRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' NewRow in the base class calls this factory, which is why the casts to
                ' sp_AccMovementDtlRow elsewhere in the table succeed.
                Return New sp_AccMovementDtlRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it allocates row arrays.
                Return GetType(sp_AccMovementDtlRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call comes first so plain RowChanged handlers run before the typed
                ' event, and the check on the backing event field skips building event arguments
                ' when nobody has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_AccMovementDtlRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_AccMovementDtlRowChanged(Me, New sp_AccMovementDtlRowChangeEvent(CType(e.Row,sp_AccMovementDtlRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' A handler on the typed Changing event can throw to cancel the change, since it
                ' runs before the change is committed.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_AccMovementDtlRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_AccMovementDtlRowChanging(Me, New sp_AccMovementDtlRowChangeEvent(CType(e.Row,sp_AccMovementDtlRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, so handlers can read its original
                ' values but not its current ones.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_AccMovementDtlRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_AccMovementDtlRowDeleted(Me, New sp_AccMovementDtlRowChangeEvent(CType(e.Row,sp_AccMovementDtlRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Runs before the row is marked deleted; an exception from a handler stops the
                ' deletion.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_AccMovementDtlRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_AccMovementDtlRowDeleting(Me, New sp_AccMovementDtlRowChangeEvent(CType(e.Row,sp_AccMovementDtlRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_AccMovementDtlRow(ByVal row As sp_AccMovementDtlRow)
                ' Rows.Remove takes the row out of the table entirely instead of marking it
                ' Deleted, so the removal is not sent as a delete when changes are later saved.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type for the table: a sequence of zero or more lax elements
                ' from the XML Schema namespace followed by at least one lax element from the
                ' diffgram namespace, plus fixed attributes naming the DataSet namespace and this
                ' table's type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_AccMovementDtlDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema of a fresh DataSet instance is used, so the result depends only on
                ' the DataSet definition and not on any data.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs already holds schemas for this target namespace, each one is serialized
                ' and compared byte by byte with the DataSet schema; an identical match means it
                ' is already registered, so the type is returned without adding a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 makes each candidate start from an empty stream;
                            ' otherwise bytes from the previous candidate would remain and the
                            ' lengths would never match.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first as a cheap filter: for example, a
                            ' 500-byte dsSchema skips a 480-byte candidate at once and compares
                            ' bytes only with another 500-byte one.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test; the first differing byte
                                ' ends the loop with s1.Position still below s1.Length. Because
                                ' the lengths are equal, both streams also reach their ends
                                ' together.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a full pass with no difference leaves the position at the
                                ' end. With 500 equal bytes the position reaches 500 and the match
                                ' returns; a mismatch at byte 120 moves on to the next candidate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return inside the loop, so both
                        ' streams are closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in xs has the target namespace or none is byte-identical,
                ' so the DataSet schema is added exactly once per distinct content.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexDailyTrialBalanceMstSelectByCashFlag"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                ' The table must belong to a DataSet, because table.DataSet is dereferenced below
                ' and a table without one would throw NullReferenceException.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet's values, so in the usual case this table keeps following the
                ' DataSet's settings.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two culture objects with the same
                ' name count as equal.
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
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Same value as Rows.Count; hidden from designers like the other table's
                    ' Count.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
                Get
                    ' Casts the base row to the typed row class; an index outside 0 to Count-1
                    ' throws from the Rows collection.
                    Return CType(Me.Rows(index),pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChanging As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChanged As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
