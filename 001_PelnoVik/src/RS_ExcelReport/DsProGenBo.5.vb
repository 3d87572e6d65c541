' Defines two typed tables nested in the DsProGenBo DataSet. The first has six typed, constrained
' columns, typed row add and remove, typed change events and an XML schema hook. The second
' declares three column fields and its constructors. The public constructor builds the columns
' through InitClass. The serialization constructor and Clone do not build columns; they rely on
' InitVars to find existing columns by name and rebind the column fields. NewRowFromBuilder makes
' the table create pLorvoVexPositionTrnSelectNetProceedSCMtmRow objects, which lets the typed
' indexer and events cast rows directly.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization


Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        ''' <summary>
        ''' Typed table with six columns: SCNetProceed, StockCurrency, FundCurrency, ExchgRate, Mtm
        ''' and TranProceed. XML serialization asks GetTypedTableSchema for its schema, as named by
        ''' the XmlSchemaProviderAttribute.
        ''' </summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
            
            ''' <summary>
            ''' Each column field holds a reference to a column in MyBase.Columns. InitClass sets it
            ''' when it creates the column, and InitVars resets it by name lookup. The typed
            ''' accessors and rows read these fields, so they must be set before any of those are
            ''' used.
            ''' </summary>
            Private columnSCNetProceed As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            Private columnFundCurrency As DataColumn
            
            Private columnExchgRate As DataColumn
            
            Private columnMtm As DataColumn
            
            Private columnTranProceed As DataColumn
            
            ''' <summary>
            ''' Builds an empty table named pLorvoVexPositionTrnSelectNetProceedSCMtm. The columns
            ''' are created inside BeginInit/EndInit, so the column settings are applied as one
            ''' initialization before the table is used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionTrnSelectNetProceedSCMtm"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing DataTable without creating any columns,
            ''' so the column fields stay unset until InitVars runs. The table must belong to a
            ''' DataSet, because its settings are read from table.DataSet for comparison.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. When they match, this table keeps its own setting
                ' instead of taking a copy. Locales are compared by their string names.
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
            ''' Deserialization path. The base constructor restores the columns from the
            ''' SerializationInfo, and InitVars then binds the column fields to those restored
            ''' columns by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The six column accessors return the cached column fields. They return Nothing if
            ''' neither InitClass nor InitVars has run, for example on a table built with the
            ''' DataTable-copy constructor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MtmColumn() As DataColumn
                Get
                    Return Me.columnMtm
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranProceedColumn() As DataColumn
                Get
                    Return Me.columnTranProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Count is the current number of rows in Rows. It is hidden from property browsers.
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
            ''' Casts the row at the given position to the typed row. An index outside 0 to Count-1
            ''' fails in the Rows indexer before the cast is reached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnSelectNetProceedSCMtmRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the base row events. The On* overrides below raise them
            ''' only when a handler is attached, and always after the base class has raised its
            ''' untyped event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnSelectNetProceedSCMtmRowChanging As pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnSelectNetProceedSCMtmRowChanged As pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeleting As pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeleted As pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTrnSelectNetProceedSCMtmRow(ByVal row As pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
                ' The row must come from NewpLorvoVexPositionTrnSelectNetProceedSCMtmRow of this
                ' table; a row that belongs to another table is rejected.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row, fills all six columns in one step and adds it. The same row object is
            ''' returned for further use.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTrnSelectNetProceedSCMtmRow(ByVal SCNetProceed As Decimal, ByVal StockCurrency As String, ByVal FundCurrency As String, ByVal ExchgRate As Double, ByVal Mtm As Double, ByVal TranProceed As Decimal) As pLorvoVexPositionTrnSelectNetProceedSCMtmRow
                Dim rowpLorvoVexPositionTrnSelectNetProceedSCMtmRow As pLorvoVexPositionTrnSelectNetProceedSCMtmRow = CType(Me.NewRow,pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
                ' The array order must match the order in which InitClass adds columns:
                ' SCNetProceed, StockCurrency, FundCurrency, ExchgRate, Mtm, TranProceed. For
                ' example, Add(10.5D, "AAA", "BBB", 1.25, 0.0, 9.75D) puts 1.25 into ExchgRate and
                ' 9.75 into TranProceed. Swapping the two Decimal arguments would silently swap
                ' the two proceeds.
                Dim columnValuesArray() As Object = New Object() {SCNetProceed, StockCurrency, FundCurrency, ExchgRate, Mtm, TranProceed}
                ' Setting ItemArray applies column type conversion and the MaxLength limits. A
                ' currency string of four characters, such as "ABCD", fails here before the row
                ' reaches the table.
                rowpLorvoVexPositionTrnSelectNetProceedSCMtmRow.ItemArray = columnValuesArray
                ' The row is validated when it is added. SCNetProceed and TranProceed do not allow
                ' DBNull, so a Nothing Decimal is not a concern, but a later null edit of those
                ' columns is refused.
                Me.Rows.Add(rowpLorvoVexPositionTrnSelectNetProceedSCMtmRow)
                Return rowpLorvoVexPositionTrnSelectNetProceedSCMtmRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure into a new instance from CreateInstance.
            ''' InitVars then points the column fields at the clone's own columns, so the clone's
            ''' accessors do not refer back to this table's columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable)
                ' Without this call, the clone's column fields would stay as InitClass set them
                ' during CreateInstance rather than being looked up again in the final column
                ' collection.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class when it needs a fresh instance of the same typed table, for
            ''' example while cloning. It goes through the public constructor, so the new instance
            ''' gets the full column set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by its exact name. A name that is missing from Columns leaves
            ''' the matching field as Nothing rather than failing here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnExchgRate = MyBase.Columns("ExchgRate")
                Me.columnMtm = MyBase.Columns("Mtm")
                Me.columnTranProceed = MyBase.Columns("TranProceed")
            End Sub
            
            ''' <summary>
            ''' Creates the six columns in a fixed order, with their value types, and then applies
            ''' the constraints. Column positions follow this order, which
            ''' AddpLorvoVexPositionTrnSelectNetProceedSCMtmRow and ItemArray depend on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The Nothing expression means each column holds stored values, not computed ones.
                ' MappingType.Element writes each value as a child element in XML.
                Me.columnSCNetProceed = New DataColumn("SCNetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnMtm = New DataColumn("Mtm", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMtm)
                Me.columnTranProceed = New DataColumn("TranProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranProceed)
                ' SCNetProceed and TranProceed must hold a value. A row created with
                ' NewpLorvoVexPositionTrnSelectNetProceedSCMtmRow starts with DBNull in both
                ' columns, so both must be set before the row is added.
                Me.columnSCNetProceed.AllowDBNull = false
                ' Both currency columns accept strings of at most 3 characters. "AAA" is accepted
                ' and "AAAA" is rejected on assignment.
                Me.columnStockCurrency.MaxLength = 3
                Me.columnFundCurrency.MaxLength = 3
                ' ExchgRate and Mtm are marked ReadOnly on the column. DataColumn enforces this
                ' when values are assigned to rows already in the table.
                Me.columnExchgRate.ReadOnly = true
                Me.columnMtm.ReadOnly = true
                Me.columnTranProceed.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row that is built through NewRowFromBuilder. It is not in
            ''' Rows until it is passed to the row-taking overload of Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnSelectNetProceedSCMtmRow() As pLorvoVexPositionTrnSelectNetProceedSCMtmRow
                Return CType(Me.NewRow,pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
            End Function
            
            ''' <summary>
            ''' This override is what makes every row created by this table the typed row class,
            ''' which the casts in Item and in the On* overrides rely on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pLorvoVexPositionTrnSelectNetProceedSCMtmRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base class, so DataTable machinery that builds
            ''' arrays of rows uses the right element type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
            End Function
            
            ''' <summary>
            ''' Forwards a completed change as the typed event. The row is cast from e.Row, and the
            ''' DataRowAction is passed through unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectNetProceedSCMtmRowChanged(Me, New pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectNetProceedSCMtmRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed. Handlers receive the typed row and the pending
            ''' action, after the base OnRowChanging has run its own handlers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectNetProceedSCMtmRowChanging(Me, New pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectNetProceedSCMtmRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row has been deleted. The row is passed as the typed row and the
            ''' action as reported by the base class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeleted(Me, New pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectNetProceedSCMtmRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a row is deleted, with the typed row, so handlers can inspect its
            ''' values while it is still current.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeleting(Me, New pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectNetProceedSCMtmRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from Rows entirely rather than marking it deleted. A row that does
            ''' not belong to this table is refused by the collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTrnSelectNetProceedSCMtmRow(ByVal row As pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table and makes sure the schema of a new
            ''' DsProGenBo is present in xs. When an identical copy is already registered in the
            ''' same target namespace, the schema is not added a second time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard accepts any number of elements from the XML Schema namespace,
                ' from zero up to unbounded. Decimal.MaxValue is how XmlSchemaParticle represents
                ' unbounded, and Lax validates them only when a definition is known.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard takes one element from the diffgram namespace. MaxOccurs
                ' keeps its default, so exactly one element is expected.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the DataSet namespace and the table type name in
                ' the schema type. A reader can use them to rebuild this table type.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Serializable form of the whole DsProGenBo schema. Its TargetNamespace decides
                ' which existing schemas in xs are compared with it.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' When xs has nothing in that namespace, the comparison is skipped and the schema
                ' is simply added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The new schema is written once to s1. Each existing schema in the
                        ' namespace is then written to s2 for a byte-by-byte comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is emptied before each write, so bytes left over from a longer
                            ' earlier schema cannot distort the length test or the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different length can never match, so the byte loop runs
                            ' only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams one byte at a time and stops at the first
                                ' difference. With two 500-byte streams that differ at index 120,
                                ' both reads consume that byte, so s1 stops at position 121 and
                                ' the schema is treated as different.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The schema is
                                ' already registered, so the type is returned without adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both memory streams are closed on every exit path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, including when the namespace was
                ' absent from xs. The DsProGenBo schema is added here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pGetTrnTotFVCostByFundByDateDataTable
            Inherits TypedTableBase(Of pGetTrnTotFVCostByFundByDateRow)
            
            ''' <summary>
            ''' Column fields for qFundCode, TotCostFC and TotFaceValue. Nothing in this class
            ''' assigns them, so they stay unset until column setup code runs.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnTotCostFC As DataColumn
            
            Private columnTotFaceValue As DataColumn
            
            ''' <summary>
            ''' Builds an empty table named pGetTrnTotFVCostByFundByDate. InitClass runs between
            ''' BeginInit and EndInit, in the same order as in the first table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pGetTrnTotFVCostByFundByDate"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing DataTable, which must belong to a
            ''' DataSet, without creating any columns. Prefix and MinimumCapacity are copied in
            ''' every case.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' As in the first table, CaseSensitive, Locale and Namespace are taken from the
                ' source only when they differ from its DataSet's values.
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
            
        End Class
        
    End Class
    
End Namespace
