' Defines typed in-memory tables for two result sets: one with fund price-check columns and one
' named sp_BoGenerateTwrr. The price-check table builds its columns in InitClass and rebinds its
' column fields by name in InitVars after cloning. It turns the base table's row events into typed
' events, and GetTypedTableSchema supplies an XML schema that adds the dataset's schema to a set
' unless a byte-identical copy is already there. The second table has three constructors: a fresh
' build, a copy of another table's settings and deserialization. Each path must leave its column
' fields bound before rows are read.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits DataSet
        
        Partial Public Class sp_UnitPriceCheckDataTable
            Inherits TypedTableBase(Of sp_UnitPriceCheckRow)
            
            ''' <summary>
            ''' Rows(index) throws for an index outside 0 to Count - 1. The cast holds because
            ''' NewRowFromBuilder makes every row of this table an sp_UnitPriceCheckRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_UnitPriceCheckRow
                Get
                    Return CType(Me.Rows(index),sp_UnitPriceCheckRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the OnRow overrides below, each after the
            ''' base handler has run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UnitPriceCheckRowChanging As sp_UnitPriceCheckRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UnitPriceCheckRowChanged As sp_UnitPriceCheckRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UnitPriceCheckRowDeleting As sp_UnitPriceCheckRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UnitPriceCheckRowDeleted As sp_UnitPriceCheckRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_UnitPriceCheckRow(ByVal row As sp_UnitPriceCheckRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_UnitPriceCheckRow(ByVal Fund_Code As String, ByVal Fund_Name As String, ByVal Price_Value_Date As Date, ByVal Last_Price As Decimal, ByVal Current_Price As Decimal, ByVal Price_Change As Decimal, ByVal _Price_Change___ As Decimal, ByVal _Max_Price_Rise___ As Double, ByVal _Max_Price_Fall___ As Double) As sp_UnitPriceCheckRow
                Dim rowsp_UnitPriceCheckRow As sp_UnitPriceCheckRow = CType(Me.NewRow,sp_UnitPriceCheckRow)
                ' Positional mapping: the seventh element goes to "Price Change(%)", the eighth to
                ' "Max Price Rise(%)" and the ninth to "Max Price Fall(%)". A Fund_Code longer
                ' than 15 characters fails on the MaxLength rule.
                Dim columnValuesArray() As Object = New Object() {Fund_Code, Fund_Name, Price_Value_Date, Last_Price, Current_Price, Price_Change, _Price_Change___, _Max_Price_Rise___, _Max_Price_Fall___}
                ' The values are assigned while the row is still detached, and then the row is
                ' added in one step. Listeners therefore see a single add rather than a change for
                ' each field.
                rowsp_UnitPriceCheckRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_UnitPriceCheckRow)
                Return rowsp_UnitPriceCheckRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone builds the copy through CreateInstance and copies the column
                ' definitions but not the rows.
                Dim cln As sp_UnitPriceCheckDataTable = CType(MyBase.Clone,sp_UnitPriceCheckDataTable)
                ' Without this, the copy's column fields would stay unset, so the typed accessors
                ' on the clone would have no columns to read.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets base operations such as Clone produce this typed class rather than a plain
                ' DataTable.
                Return New sp_UnitPriceCheckDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnFund_Code = MyBase.Columns("Fund Code")
                Me.columnFund_Name = MyBase.Columns("Fund Name")
                Me.columnPrice_Value_Date = MyBase.Columns("Price Value Date")
                Me.columnLast_Price = MyBase.Columns("Last Price")
                Me.columnCurrent_Price = MyBase.Columns("Current Price")
                Me.columnPrice_Change = MyBase.Columns("Price Change")
                Me._columnPrice_Change___ = MyBase.Columns("Price Change(%)")
                Me._columnMax_Price_Rise___ = MyBase.Columns("Max Price Rise(%)")
                Me._columnMax_Price_Fall___ = MyBase.Columns("Max Price Fall(%)")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls fixes the column ordinals that the value
                ' array in Addsp_UnitPriceCheckRow relies on.
                Me.columnFund_Code = New DataColumn("Fund Code", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFund_Code)
                Me.columnFund_Name = New DataColumn("Fund Name", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFund_Name)
                Me.columnPrice_Value_Date = New DataColumn("Price Value Date", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice_Value_Date)
                Me.columnLast_Price = New DataColumn("Last Price", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnLast_Price)
                Me.columnCurrent_Price = New DataColumn("Current Price", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrent_Price)
                Me.columnPrice_Change = New DataColumn("Price Change", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice_Change)
                Me._columnPrice_Change___ = New DataColumn("Price Change(%)", GetType(Decimal), Nothing, MappingType.Element)
                ' These names contain "(%)", so the field name and the user-facing column name are
                ' kept as extended properties alongside the column.
                Me._columnPrice_Change___.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPrice_Change___")
                Me._columnPrice_Change___.ExtendedProperties.Add("Generator_UserColumnName", "Price Change(%)")
                MyBase.Columns.Add(Me._columnPrice_Change___)
                Me._columnMax_Price_Rise___ = New DataColumn("Max Price Rise(%)", GetType(Double), Nothing, MappingType.Element)
                Me._columnMax_Price_Rise___.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnMax_Price_Rise___")
                Me._columnMax_Price_Rise___.ExtendedProperties.Add("Generator_UserColumnName", "Max Price Rise(%)")
                MyBase.Columns.Add(Me._columnMax_Price_Rise___)
                Me._columnMax_Price_Fall___ = New DataColumn("Max Price Fall(%)", GetType(Double), Nothing, MappingType.Element)
                Me._columnMax_Price_Fall___.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnMax_Price_Fall___")
                Me._columnMax_Price_Fall___.ExtendedProperties.Add("Generator_UserColumnName", "Max Price Fall(%)")
                MyBase.Columns.Add(Me._columnMax_Price_Fall___)
                ' Fund Code, Fund Name, Price Value Date, Last Price, Current Price and both Max
                ' Price columns reject DBNull. The two Price Change columns have no such rule, so
                ' they may hold DBNull.
                Me.columnFund_Code.AllowDBNull = false
                Me.columnFund_Code.MaxLength = 15
                Me.columnFund_Name.AllowDBNull = false
                Me.columnFund_Name.MaxLength = 1073741823
                Me.columnPrice_Value_Date.AllowDBNull = false
                Me.columnLast_Price.AllowDBNull = false
                Me.columnCurrent_Price.AllowDBNull = false
                ' Both Price Change columns are read-only, so their values cannot be edited once a
                ' row belongs to the table.
                Me.columnPrice_Change.ReadOnly = true
                Me._columnPrice_Change___.ReadOnly = true
                Me._columnMax_Price_Rise___.AllowDBNull = false
                Me._columnMax_Price_Fall___.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_UnitPriceCheckRow() As sp_UnitPriceCheckRow
                ' Returns a detached row that already has the table's schema. It joins the table
                ' only when passed to Addsp_UnitPriceCheckRow.
                Return CType(Me.NewRow,sp_UnitPriceCheckRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this hook, which is what makes every row typed and keeps
                ' the casts in this class valid.
                Return New sp_UnitPriceCheckRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class the typed table holds.
                Return GetType(sp_UnitPriceCheckRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handlers run first, and then the typed event. The check against the
                ' event's backing field skips building the typed arguments when nobody has
                ' subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_UnitPriceCheckRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_UnitPriceCheckRowChanged(Me, New sp_UnitPriceCheckRowChangeEvent(CType(e.Row,sp_UnitPriceCheckRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before the change is committed, so a handler that throws here stops the
                ' change.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_UnitPriceCheckRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_UnitPriceCheckRowChanging(Me, New sp_UnitPriceCheckRowChangeEvent(CType(e.Row,sp_UnitPriceCheckRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The row is already deleted when this fires, so reading its current values can
                ' fail.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_UnitPriceCheckRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_UnitPriceCheckRowDeleted(Me, New sp_UnitPriceCheckRowChangeEvent(CType(e.Row,sp_UnitPriceCheckRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the deletion, while the row's values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_UnitPriceCheckRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_UnitPriceCheckRowDeleting(Me, New sp_UnitPriceCheckRowChangeEvent(CType(e.Row,sp_UnitPriceCheckRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_UnitPriceCheckRow(ByVal row As sp_UnitPriceCheckRow)
                ' Rows.Remove takes the row out of the table entirely, unlike DataRow.Delete,
                ' which only marks it as deleted until changes are accepted.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Describes the table's XML type as a sequence of open wildcards plus two fixed
                ' attributes. As a side effect, it registers the owning dataset's schema in xs.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenUp = New DsProGenUp()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' validated leniently because ProcessContents is Lax.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard needs at least one element from the diffgram namespace.
                ' MaxOccurs keeps its default of 1.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixes the namespace attribute to the namespace of a fresh DsProGenUp instance.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Records the typed table class name in the schema.
                attribute2.FixedValue = "sp_UnitPriceCheckDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison runs only when xs already holds schemas for the dataset's target
                ' namespace; otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes the dataset schema once into s1, so each candidate in xs can
                        ' be compared with it byte for byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Resets s2 before each candidate so bytes from the previous candidate
                            ' do not mix into the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates of a different length are skipped without reading any
                            ' bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step until the end or a mismatch. Each
                                ' ReadByte advances the position before the comparison, so for two
                                ' 120-byte streams that first differ at byte 40, the loop stops at
                                ' position 40, not 120, and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means the candidate matched, so the schema is
                                ' not added a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early return as well as after the loop, so both memory
                        ' streams are closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate matched or when the namespace was absent.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_BoGenerateTwrrDataTable
            Inherits TypedTableBase(Of sp_BoGenerateTwrrRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_BoGenerateTwrr"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrides its dataset's value. Otherwise this table keeps its own value.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' The locales are compared by their string names rather than by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, with no comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns and rows from the serialized data, and
                ' InitVars then rebinds the column fields to those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked as deleted but not
                    ' yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_BoGenerateTwrrRow
                Get
                    ' Rows(index) throws for an index outside 0 to Count - 1.
                    Return CType(Me.Rows(index),sp_BoGenerateTwrrRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed events are raised with an sp_BoGenerateTwrrRowChangeEventHandler
            ''' signature.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoGenerateTwrrRowChanging As sp_BoGenerateTwrrRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoGenerateTwrrRowChanged As sp_BoGenerateTwrrRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoGenerateTwrrRowDeleting As sp_BoGenerateTwrrRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
