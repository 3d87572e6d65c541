' Defines typed DataTable members for two tables nested in the DsProGenBo dataset. The first has
' no columns set up here. The second holds, per row, a string code of up to 15 characters, a
' required decimal and a string of up to 3 characters. Each table makes every row its typed row
' class through NewRowFromBuilder, rebinds its column fields by name through InitVars after
' cloning or deserialization, and forwards row change and delete notices from the base DataTable
' to typed events. The first table's shared schema method lets XML serialization describe it as a
' diffgram.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_Accounting
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable
            Inherits TypedTableBase(Of sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow() As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow
                ' Creates the row through NewRow, so NewRowFromBuilder makes it the typed row. It
                ' gets an empty item array because InitClass sets up no columns, and Rows.Add
                ' raises the changing and changed events before the row is returned.
                Dim rowsp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow = CType(Me.NewRow,sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
                Return rowsp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone builds the copy through CreateInstance and copies the schema.
                ' InitVars then runs on the copy, so any column fields it binds point at the
                ' copy's columns rather than this table's.
                Dim cln As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable = CType(MyBase.Clone,sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Base methods such as Clone call this to get an instance of this typed class
                ' instead of a plain DataTable.
                Return New sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow() As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow
                ' Returns a detached typed row that is not in Rows until the caller adds it. The
                ' cast holds because NewRowFromBuilder creates this row type.
                Return CType(Me.NewRow,sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class to use, for example when it creates arrays
                ' of rows.
                Return GetType(sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so the untyped RowChanged event has fired before
                ' typed listeners hear of it. The typed event is raised only when a handler is
                ' attached, which is checked through the event's backing field.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChanged(Me, New sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEvent(CType(e.Row,sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same forwarding as OnRowChanged, for the notice that comes before a change is
                ' applied. e.Action tells listeners which kind of action it is.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChanging(Me, New sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEvent(CType(e.Row,sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Forwards the notice after a row is deleted. The cast still works because the
                ' object remains the typed row, even though its current values can no longer be
                ' read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowDeleted(Me, New sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEvent(CType(e.Row,sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Forwards the notice before a row is deleted, in the same order: base event
                ' first, typed event second.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowDeleting(Me, New sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEvent(CType(e.Row,sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow(ByVal row As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
                ' Rows.Remove takes the row out of the collection entirely instead of marking it
                ' Deleted, so a later adapter update has no deleted row to send for it.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the schema type that XML serialization can ask for through an
                ' XmlSchemaProvider attribute naming this method. It is a sequence of XMLSchema
                ' elements followed by one diffgram element, plus fixed attributes naming the
                ' dataset namespace and this table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance supplies the namespace and the serializable schema, so
                ' the result does not depend on any data already loaded.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with Decimal.MaxValue as MaxOccurs lets the schema part appear any
                ' number of times, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates content only where a matching schema is known and
                ' otherwise lets it through.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram part must appear at least once, and MaxOccurs keeps its default of
                ' one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed value means a reader sees this attribute with exactly this value.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The dataset schema is added to the set only if no schema already there under the
                ' same target namespace serializes to the same bytes. This keeps repeated calls
                ' from adding duplicate copies of it.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once. Each candidate is then written into
                        ' s2 after SetLength(0) clears what the previous candidate left.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates whose serialized length differs are skipped without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or at the
                                ' first pair of bytes that differ. The body is empty because
                                ' ReadByte itself advances both positions.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned without adding the schema again. The Finally block
                                ' still runs and closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit from the Try, including the early Return inside the
                        ' loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the set had no schema under this target namespace, or when none of
                ' them passed the byte comparison.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FENNODEX_AIMS_NAVDataTable
            Inherits TypedTableBase(Of FENNODEX_AIMS_NAVRow)
            
            ''' <summary>
            ''' These fields are set by InitClass in a new table and by InitVars after cloning or
            ''' deserialization. The Column properties return them directly.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn

            Private columnNAV As Global.System.Data.DataColumn

            Private columnFundCurrency As Global.System.Data.DataColumn

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass, so the columns and their settings are
                ' set up as one initialization.
                MyBase.New
                Me.TableName = "FENNODEX_AIMS_NAV"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds an empty typed table shaped like another table. CaseSensitive, Locale and
            ''' Namespace are copied only where they differ from the owning dataset, so values the
            ''' source inherited stay inherited here. table.DataSet is read without a check, so the
            ''' source must belong to a DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two distinct CultureInfo objects
                ' for the same culture compare as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied in every case, unlike the three settings
                ' above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' On deserialization the base constructor restores the table from info. InitVars then
            ''' binds the column fields by name, since InitClass does not run on this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in Rows, including rows marked Deleted whose changes have
                    ' not yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FENNODEX_AIMS_NAVRow
                Get
                    ' Indexes Rows by position. An index outside 0 to Count - 1 throws from the
                    ' row collection, and the cast holds because NewRowFromBuilder creates every
                    ' row.
                    Return CType(Me.Rows(index),FENNODEX_AIMS_NAVRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These typed events carry the row already cast. The OnRow overrides below raise them
            ''' only when at least one handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_NAVRowChanging As FENNODEX_AIMS_NAVRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_NAVRowChanged As FENNODEX_AIMS_NAVRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_NAVRowDeleting As FENNODEX_AIMS_NAVRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_NAVRowDeleted As FENNODEX_AIMS_NAVRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFENNODEX_AIMS_NAVRow(ByVal row As FENNODEX_AIMS_NAVRow)
                ' Adds a row this table made. Rows.Add rejects a row that already belongs to this
                ' table or to another one.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFENNODEX_AIMS_NAVRow(ByVal qFundCode As String, ByVal NAV As Decimal, ByVal FundCurrency As String) As FENNODEX_AIMS_NAVRow
                ' For example, calling this with ("F1", 12.5D, "EUR") yields a row with qFundCode
                ' F1, NAV 12.5 and FundCurrency EUR. A code over 15 characters or a currency over
                ' 3 fails when the values are assigned, before the row reaches Rows.
                Dim rowFENNODEX_AIMS_NAVRow As FENNODEX_AIMS_NAVRow = CType(Me.NewRow,FENNODEX_AIMS_NAVRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, NAV, FundCurrency}
                rowFENNODEX_AIMS_NAVRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowFENNODEX_AIMS_NAVRow)
                Return rowFENNODEX_AIMS_NAVRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' InitVars rebinds the three column fields by name to the copy's own columns, so
                ' the copy's column properties do not return this table's columns.
                Dim cln As FENNODEX_AIMS_NAVDataTable = CType(MyBase.Clone,FENNODEX_AIMS_NAVDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Gives the base class a fresh typed table, which already has its three columns
                ' from InitClass.
                Return New FENNODEX_AIMS_NAVDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookups are by column name, and a name missing from Columns gives Nothing.
                ' Renaming a column in InitClass therefore requires the same name here.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnNAV = MyBase.Columns("NAV")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes the item array order.
                ' AddFENNODEX_AIMS_NAVRow relies on this order being qFundCode, NAV, FundCurrency.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAV)
                Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                ' A qFundCode over 15 characters is rejected when assigned, as is a FundCurrency
                ' over 3, such as "EURO". NAV may not be DBNull, while both string columns still
                ' allow it.
                Me.columnqFundCode.MaxLength = 15
                Me.columnNAV.AllowDBNull = false
                Me.columnFundCurrency.MaxLength = 3
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFENNODEX_AIMS_NAVRow() As FENNODEX_AIMS_NAVRow
                ' Returns a detached row with no values set. NAV must be given a value before the
                ' row is added, since that column rejects DBNull.
                Return CType(Me.NewRow,FENNODEX_AIMS_NAVRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Overriding this makes every row the table creates, including those made during
                ' cloning and deserialization, a FENNODEX_AIMS_NAVRow.
                Return New FENNODEX_AIMS_NAVRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Names the same row class that NewRowFromBuilder creates, so base helpers that
                ' build row arrays use it.
                Return GetType(FENNODEX_AIMS_NAVRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base event first, then the typed event when a handler is attached. Handlers get
                ' the row cast to the typed row and the same e.Action.
                MyBase.OnRowChanged(e)
                If (Not (Me.FENNODEX_AIMS_NAVRowChangedEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_NAVRowChanged(Me, New FENNODEX_AIMS_NAVRowChangeEvent(CType(e.Row,FENNODEX_AIMS_NAVRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same order for the notice raised before a row change is applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.FENNODEX_AIMS_NAVRowChangingEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_NAVRowChanging(Me, New FENNODEX_AIMS_NAVRowChangeEvent(CType(e.Row,FENNODEX_AIMS_NAVRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same order after a delete. The row's current values can no longer be read at
                ' this point.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FENNODEX_AIMS_NAVRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_NAVRowDeleted(Me, New FENNODEX_AIMS_NAVRowChangeEvent(CType(e.Row,FENNODEX_AIMS_NAVRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same order for the notice raised before a row is deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FENNODEX_AIMS_NAVRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_NAVRowDeleting(Me, New FENNODEX_AIMS_NAVRowChangeEvent(CType(e.Row,FENNODEX_AIMS_NAVRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFENNODEX_AIMS_NAVRow(ByVal row As FENNODEX_AIMS_NAVRow)
                ' Rows.Remove drops the row from the collection at once and leaves no Deleted row
                ' behind for a later update.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
