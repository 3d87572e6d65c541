' Holds part of a typed DataSet: the XML-schema provider for one nested table, and a complete
' typed table with six read-only columns. The schema provider builds a complex type that points at
' the dataset's own schema. It adds that schema to the caller's XmlSchemaSet unless a byte-equal
' copy is already there. The second table builds its columns in InitClass when it is constructed,
' and rebinds its cached column fields through InitVars after deserialization or cloning.
' NewRowFromBuilder makes every row it creates typed, and the On* overrides forward the base row
' notifications as typed events.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.Data
Imports System.Diagnostics
Imports System.Xml


Namespace RS_AssetClassPricingService
    
    Partial Public Class DsProGenAc
        Inherits Global.System.Data.DataSet
        
        Partial Public Class BoAAAACPoolDataTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAACPoolDataTrnRow)
            
            ''' <summary>
            ''' Returns the XML type used when this table is serialized on its own. The type is a
            ''' sequence of an optional, repeatable element from the XSD namespace followed by a
            ''' required element from the diffgram namespace. Two fixed attributes record the
            ''' dataset namespace and the table type name. The caller's schema set is updated as a
            ''' side effect.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is created only to read its Namespace and its
                ' serializable schema; it holds no rows.
                Dim ds As DsProGenAc = New DsProGenAc()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the inline schema element
                ' optional and effectively unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs makes exactly one diffgram element
                ' required after the schema part.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue pins the attribute to the dataset's namespace, so a document carrying
                ' any other value does not match this type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAACPoolDataTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison runs only when the set already holds schemas for this target
                ' namespace; otherwise control falls straight through to Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1. Each candidate schema is
                        ' then written into s2, which is reused across iterations.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 drops the previous candidate's bytes, so its length
                            ' reflects only the current schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length check rejects most candidates cheaply before any
                            ' byte-by-byte reading begins.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per iteration in lockstep, and the
                                ' loop stops at the first unequal pair or at the end of s1. For
                                ' example, with two equal 3-byte streams, Position goes 0, 1, 2, 3
                                ' and the loop exits with Position equal to Length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 was read to its end, the candidate counts as the same
                                ' schema, and the type is returned without adding the schema
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally closes both memory streams on every path, including the early
                        ' Return inside the loop and any exception raised while writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no stored schema matched, or the namespace was absent, so the
                ' dataset schema is added for the returned type's wildcard content to resolve
                ' against.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow)
            
            ''' <summary>
            ''' Cached column references, filled by InitClass on construction and by InitVars after
            ''' cloning or deserialization; the *Column properties return them directly.
            ''' </summary>
            Private columnTrnType As Global.System.Data.DataColumn
            
            Private columnuFundCode As Global.System.Data.DataColumn
            
            Private columnuFundName As Global.System.Data.DataColumn
            
            Private columnqPoolID As Global.System.Data.DataColumn
            
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnCloseFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name, then wraps InitClass in BeginInit/EndInit so the columns and
            ''' their constraints are set up as one batch.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pBoAAAACUnitPricingTrnSelectACTrnNStrategy"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table. CaseSensitive, Locale and Namespace
            ''' are copied only when they differ from that table's DataSet, so values the source
            ''' inherited stay inherited here. Locale is compared by its string form. The source
            ''' must belong to a DataSet, or reading table.DataSet's members throws. No columns are
            ''' copied, and neither InitClass nor InitVars is called.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
            
            ''' <summary>
            ''' The base constructor restores columns and rows from the serialized data. InitVars
            ''' then rebinds the cached fields to those restored columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached field, which is Nothing if InitVars ran on a table without a
            ''' column of this name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrnTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrnType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property uFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnuFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property uFundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnuFundName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qPoolIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqPoolID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCloseFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every row in the Rows collection, including rows marked Deleted.
            ''' Browsable(false) hides it from designer property grids.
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
            ''' Casts the base row to the typed row; an index outside 0 to Count - 1 throws from the
            ''' Rows indexer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow
                Get
                    Return CType(Me.Rows(index),pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised only from the OnRowChanging override below, after the base notification has
            ''' run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowChanging As pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowChanged As pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowDeleting As pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowDeleted As pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewpBoAAAACUnitPricingTrnSelectACTrnNStrategyRow on this
            ''' same table; the Rows collection rejects a row that belongs to another table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpBoAAAACUnitPricingTrnSelectACTrnNStrategyRow(ByVal row As pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are placed by position in the column order InitClass creates, from TrnType
            ''' through CloseFlag, so the parameter order must follow any change to that order. A
            ''' string longer than its column's MaxLength is rejected with an exception; for
            ''' example, a two-character CloseFlag exceeds the limit of 1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpBoAAAACUnitPricingTrnSelectACTrnNStrategyRow(ByVal TrnType As String, ByVal uFundCode As String, ByVal uFundName As String, ByVal qPoolID As String, ByVal ValueDate As Date, ByVal CloseFlag As String) As pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow
                Dim rowpBoAAAACUnitPricingTrnSelectACTrnNStrategyRow As pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow = CType(Me.NewRow,pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow)
                ' The array order must match the column order exactly, because ItemArray assigns
                ' by index, not by name.
                Dim columnValuesArray() As Object = New Object() {TrnType, uFundCode, uFundName, qPoolID, ValueDate, CloseFlag}
                rowpBoAAAACUnitPricingTrnSelectACTrnNStrategyRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpBoAAAACUnitPricingTrnSelectACTrnNStrategyRow)
                Return rowpBoAAAACUnitPricingTrnSelectACTrnNStrategyRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into an instance made by CreateInstance. InitVars
            ''' then points the clone's cached fields at the clone's own columns rather than leaving
            ''' them unset.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable = CType(MyBase.Clone,pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the typed table makes Clone, and other base operations that create a
                ' table instance, yield this type instead of a plain DataTable.
                Return New pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name. A missing name leaves that field Nothing rather than
            ''' throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTrnType = MyBase.Columns("TrnType")
                Me.columnuFundCode = MyBase.Columns("uFundCode")
                Me.columnuFundName = MyBase.Columns("uFundName")
                Me.columnqPoolID = MyBase.Columns("qPoolID")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnCloseFlag = MyBase.Columns("CloseFlag")
            End Sub
            
            ''' <summary>
            ''' Builds the six columns in a fixed order that the ItemArray in the Add overload
            ''' relies on, then marks every column read-only and sets length limits on the five
            ''' string columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTrnType = New Global.System.Data.DataColumn("TrnType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnType)
                Me.columnuFundCode = New Global.System.Data.DataColumn("uFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnuFundCode)
                Me.columnuFundName = New Global.System.Data.DataColumn("uFundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnuFundName)
                Me.columnqPoolID = New Global.System.Data.DataColumn("qPoolID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPoolID)
                ' ValueDate is typed Date, so it gets no MaxLength; only the string columns below
                ' receive limits.
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnCloseFlag = New Global.System.Data.DataColumn("CloseFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseFlag)
                ' Every column is marked ReadOnly, so the table is meant to carry fetched values
                ' that callers read rather than edit.
                Me.columnTrnType.ReadOnly = true
                Me.columnTrnType.MaxLength = 14
                Me.columnuFundCode.ReadOnly = true
                Me.columnuFundCode.MaxLength = 15
                Me.columnuFundName.ReadOnly = true
                Me.columnuFundName.MaxLength = 350
                Me.columnqPoolID.ReadOnly = true
                Me.columnqPoolID.MaxLength = 15
                Me.columnValueDate.ReadOnly = true
                Me.columnCloseFlag.ReadOnly = true
                ' A MaxLength of 1 limits CloseFlag to a single character.
                Me.columnCloseFlag.MaxLength = 1
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpBoAAAACUnitPricingTrnSelectACTrnNStrategyRow() As pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow
                ' The new row is detached and is not counted until it is passed to the Add
                ' overload that takes a row.
                Return CType(Me.NewRow,pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this override, so every row the table creates is the typed
                ' row class, and the casts in Item and the event handlers succeed.
                Return New pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class, which the base table uses when it creates row
                ' arrays.
                Return GetType(pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow)
            End Function
            
            ''' <summary>
            ''' Each of the four overrides calls the base handler first and then raises the typed
            ''' event only if a handler is attached; the *Event field is the backing delegate Visual
            ''' Basic declares for the event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowChangedEvent) Is Nothing) Then
                    RaiseEvent pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowChanged(Me, New pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowChangeEvent(CType(e.Row,pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the change is committed, so a handler of the typed Changing event sees
            ''' the proposed action in e.Action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowChangingEvent) Is Nothing) Then
                    RaiseEvent pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowChanging(Me, New pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowChangeEvent(CType(e.Row,pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after a row is marked Deleted, so a handler receives a row whose current
            ''' values can no longer be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowDeleted(Me, New pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowChangeEvent(CType(e.Row,pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowDeleting(Me, New pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowChangeEvent(CType(e.Row,pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright instead of marking it Deleted, so no
            ''' deletion remains to be sent back through an adapter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepBoAAAACUnitPricingTrnSelectACTrnNStrategyRow(ByVal row As pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
