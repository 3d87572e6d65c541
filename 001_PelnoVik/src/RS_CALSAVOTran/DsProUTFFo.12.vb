' Defines two strongly typed tables nested in the DsProUTFFo DataSet. Each wraps the untyped
' DataTable machinery with typed rows, typed column accessors and typed row events. The base
' DataTable routes every row it creates through NewRowFromBuilder, so the typed New, Add and Item
' members only need to cast. Row notifications pass from the base On* overrides to the table's own
' events after the base handlers have run. The position-history table holds its columns in private
' fields: InitClass creates them in a fixed order, and InitVars binds them again by name after
' cloning or deserialization. GetTypedTableSchema describes a table for XML serialization and adds
' the DataSet schema to the caller's set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spUTFExecuteModuleDataTable
            Inherits Global.System.Data.TypedTableBase(Of spUTFExecuteModuleRow)
            
            ''' <summary>
            ''' Returns a detached row that has the table's columns but is not in Rows until it is
            ''' added. The cast cannot fail because NewRowFromBuilder below builds this row type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspUTFExecuteModuleRow() As spUTFExecuteModuleRow
                Return CType(Me.NewRow,spUTFExecuteModuleRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a row, for NewRow as well as while
            ''' loading or merging data. Every row in the table is therefore an
            ''' spUTFExecuteModuleRow, which the typed casts elsewhere rely on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spUTFExecuteModuleRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to expect, and must agree with
            ''' NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spUTFExecuteModuleRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so the generic RowChanged event fires before the typed
            ''' one. The typed event carries the same row and DataRowAction, for example Add after
            ''' Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent spUTFExecuteModuleRowChanged(Me, New spUTFExecuteModuleRowChangeEvent(CType(e.Row,spUTFExecuteModuleRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the change is applied, so a handler that throws here stops the change
            ''' from taking effect.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent spUTFExecuteModuleRowChanging(Me, New spUTFExecuteModuleRowChangeEvent(CType(e.Row,spUTFExecuteModuleRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires after the row is marked Deleted. Reading its current values at that point
            ''' throws, so handlers must read the Original version instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent spUTFExecuteModuleRowDeleted(Me, New spUTFExecuteModuleRowChangeEvent(CType(e.Row,spUTFExecuteModuleRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the row is marked deleted, with the row still fully readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent spUTFExecuteModuleRowDeleting(Me, New spUTFExecuteModuleRowChangeEvent(CType(e.Row,spUTFExecuteModuleRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row at once rather than marking it Deleted, so no deletion
            ''' is recorded for a later adapter update. Use the row's Delete method when the removal
            ''' must be written back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespUTFExecuteModuleRow(ByVal row As spUTFExecuteModuleRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table. It is a sequence of any number of XML
            ''' Schema elements followed by exactly one diffgram element, both processed laxly. Two
            ''' fixed attributes name the DataSet namespace and this table class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies the namespace and the full schema and is
                ' never filled.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue as MaxOccurs marks the element as unbounded. Together with
                ' MinOccurs 0, the schema block may be absent or repeated.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so exactly one diffgram element is
                ' required.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spUTFExecuteModuleDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Several tables of one DataSet can be serialized into the same schema set. To
                ' avoid registering the DataSet schema twice, each schema already stored under the
                ' same target namespace is serialized and compared byte for byte with dsSchema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the previous candidate so that each comparison
                            ' starts from an empty buffer.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the byte loop runs
                            ' only for equal sizes. For example, a 4000-byte dsSchema is walked
                            ' against a 4000-byte candidate, while a 3900-byte candidate is
                            ' skipped at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops either at the end of s1 or
                                ' when a pair of bytes read differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 ends up at its end, the candidate counts as equal, and
                                ' the method returns without adding dsSchema to the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return inside the loop, so both
                        ' memory streams are closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched, so the DataSet
                ' schema is registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionMstHstSelectUTFCurCorpDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectUTFCurCorpRow)
            
            ''' <summary>
            ''' These fields are filled by InitClass for a new table and looked up again by InitVars
            ''' after Clone or deserialization. The typed column accessors below return these fields
            ''' directly.
            ''' </summary>
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionMstHstSelectUTFCurCorp"
                ' BeginInit and EndInit bracket column creation, so the table finishes
                ' initializing only after all columns and their settings are in place.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, such as en-US, rather than by
                ' object reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' Base deserialization restores the columns and rows, so InitVars only binds the
                ' fields by name instead of creating columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Column accessors return the bound fields and can stand in for string column names
            ''' when indexing rows or building relations and expressions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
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
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' Equals Rows.Count, which includes rows in the Deleted state until changes are
            ''' accepted. Browsable(false) hides it from designers.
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
            ''' Zero-based position in Rows, cast to the typed row, and an index outside 0 to Count
            ''' minus 1 throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectUTFCurCorpRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectUTFCurCorpRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events. Each one carries the row cast to
            ''' pLorvoVexPositionMstHstSelectUTFCurCorpRow together with its DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectUTFCurCorpRowChanging As pLorvoVexPositionMstHstSelectUTFCurCorpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectUTFCurCorpRowChanged As pLorvoVexPositionMstHstSelectUTFCurCorpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectUTFCurCorpRowDeleting As pLorvoVexPositionMstHstSelectUTFCurCorpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectUTFCurCorpRowDeleted As pLorvoVexPositionMstHstSelectUTFCurCorpRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not already be added, otherwise
            ''' Rows.Add throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectUTFCurCorpRow(ByVal row As pLorvoVexPositionMstHstSelectUTFCurCorpRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are assigned by position through ItemArray, so the parameter order must match
            ''' the column order that InitClass creates. Setting ItemArray enforces each column's
            ''' type and MaxLength; a 16-character qFundCode, for instance, breaks the 15-character
            ''' limit and throws before the row is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionMstHstSelectUTFCurCorpRow(ByVal HistoryDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal qMasterID As String) As pLorvoVexPositionMstHstSelectUTFCurCorpRow
                Dim rowpLorvoVexPositionMstHstSelectUTFCurCorpRow As pLorvoVexPositionMstHstSelectUTFCurCorpRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectUTFCurCorpRow)
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qFundCode, qStockCode, UnitFaceValue, CostSC, CostFC, qMasterID}
                rowpLorvoVexPositionMstHstSelectUTFCurCorpRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexPositionMstHstSelectUTFCurCorpRow)
                Return rowpLorvoVexPositionMstHstSelectUTFCurCorpRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a fresh instance from CreateInstance. InitVars
            ''' then binds that instance's fields to the columns it actually holds, so its typed
            ''' accessors point at its own columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pLorvoVexPositionMstHstSelectUTFCurCorpDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectUTFCurCorpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base Clone and Copy produce this typed class rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pLorvoVexPositionMstHstSelectUTFCurCorpDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
            End Sub
            
            ''' <summary>
            ''' The order in which columns are added fixes their ordinal positions. The ItemArray
            ''' built by AddpLorvoVexPositionMstHstSelectUTFCurCorpRow depends on this order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                ' Every column is required. MaxLength applies only to the three string columns, at
                ' 15, 50 and 100 characters, while the date and decimal columns have no length
                ' limit.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
            End Sub
            
            ''' <summary>
            ''' The new row is detached and its required columns hold DBNull. Adding it before all
            ''' seven are set throws a NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectUTFCurCorpRow() As pLorvoVexPositionMstHstSelectUTFCurCorpRow
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectUTFCurCorpRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this for every row it builds, which guarantees that the typed
            ''' casts in Item and NewRow succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pLorvoVexPositionMstHstSelectUTFCurCorpRow(builder)
            End Function
            
            ''' <summary>
            ''' Must name the same type that NewRowFromBuilder creates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexPositionMstHstSelectUTFCurCorpRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, then the typed event receives the cast row and the
            ''' original DataRowAction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent pLorvoVexPositionMstHstSelectUTFCurCorpRowChanged(Me, New pLorvoVexPositionMstHstSelectUTFCurCorpRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectUTFCurCorpRow), e.Action))
            End Sub
            
        End Class
        
    End Class
    
End Namespace
