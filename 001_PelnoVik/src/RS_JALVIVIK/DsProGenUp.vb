' Defines typed ADO.NET tables nested in the DsProGenUp DataSet. sp_GenerateCshFXGainsDataTable
' holds seven Decimal columns, and spSpecialRebateFeeCalculatorDataTable exposes five column
' accessors plus typed row indexing. A table created directly builds its columns in InitClass.
' After deserialization or cloning, InitVars instead re-reads the cached column fields by name, so
' the accessor properties point at the columns the table really holds. Rows are created through
' NewRowFromBuilder, which makes every row the typed row class; the casts in Item and in the event
' overrides depend on that. GetTypedTableSchema supplies the XML schema for serialization, and it
' adds the DataSet schema to the caller's set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Typed table whose XML schema comes from the shared GetTypedTableSchema method named in
        ''' the attribute. Its seven columns are all Decimal and are created in a fixed order, and
        ''' that order sets the positions used by ItemArray.
        ''' </summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_GenerateCshFXGainsDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenerateCshFXGainsRow)
            
            ''' <summary>
            ''' Cached reference to the TodayCF column; each column field below works the same way.
            ''' InitClass assigns these fields when the table is built, and InitVars assigns them
            ''' when the columns already exist, so they stay Nothing until one of the two has run.
            ''' </summary>
            Private columnTodayCF As Global.System.Data.DataColumn
            
            Private columnYesterdayCF As Global.System.Data.DataColumn
            
            Private columnT90 As Global.System.Data.DataColumn
            
            Private columnT95 As Global.System.Data.DataColumn
            
            Private columnYT90 As Global.System.Data.DataColumn
            
            Private columnYT95 As Global.System.Data.DataColumn
            
            Private columnCshFXNGain As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GenerateCshFXGains"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when they differ from the
                ' owning DataSet's values, so settings that the DataSet already supplies are not
                ' repeated on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two distinct CultureInfo objects
                ' for the same culture count as equal and nothing is copied.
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
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached field, not a fresh lookup, so the value is Nothing if neither
            ''' InitClass nor InitVars has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TodayCFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTodayCF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YesterdayCFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYesterdayCF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property T90Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnT90
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property T95Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnT95
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YT90Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYT90
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YT95Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYT95
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshFXNGainColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCshFXNGain
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenerateCshFXGainsRow
                Get
                    Return CType(Me.Rows(index),sp_GenerateCshFXGainsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events. The On... overrides below raise them after the base DataTable
            ''' events, and only when at least one handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateCshFXGainsRowChanging As sp_GenerateCshFXGainsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateCshFXGainsRowChanged As sp_GenerateCshFXGainsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateCshFXGainsRowDeleting As sp_GenerateCshFXGainsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateCshFXGainsRowDeleted As sp_GenerateCshFXGainsRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GenerateCshFXGainsRow(ByVal row As sp_GenerateCshFXGainsRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GenerateCshFXGainsRow(ByVal TodayCF As Decimal, ByVal YesterdayCF As Decimal, ByVal T90 As Decimal, ByVal T95 As Decimal, ByVal YT90 As Decimal, ByVal YT95 As Decimal, ByVal CshFXNGain As Decimal) As sp_GenerateCshFXGainsRow
                Dim rowsp_GenerateCshFXGainsRow As sp_GenerateCshFXGainsRow = CType(Me.NewRow,sp_GenerateCshFXGainsRow)
                Dim columnValuesArray() As Object = New Object() {TodayCF, YesterdayCF, T90, T95, YT90, YT95, CshFXNGain}
                rowsp_GenerateCshFXGainsRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GenerateCshFXGainsRow)
                Return rowsp_GenerateCshFXGainsRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_GenerateCshFXGainsDataTable = CType(MyBase.Clone,sp_GenerateCshFXGainsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_GenerateCshFXGainsDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTodayCF = MyBase.Columns("TodayCF")
                Me.columnYesterdayCF = MyBase.Columns("YesterdayCF")
                Me.columnT90 = MyBase.Columns("T90")
                Me.columnT95 = MyBase.Columns("T95")
                Me.columnYT90 = MyBase.Columns("YT90")
                Me.columnYT95 = MyBase.Columns("YT95")
                Me.columnCshFXNGain = MyBase.Columns("CshFXNGain")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTodayCF = New Global.System.Data.DataColumn("TodayCF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTodayCF)
                Me.columnYesterdayCF = New Global.System.Data.DataColumn("YesterdayCF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYesterdayCF)
                Me.columnT90 = New Global.System.Data.DataColumn("T90", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnT90)
                Me.columnT95 = New Global.System.Data.DataColumn("T95", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnT95)
                Me.columnYT90 = New Global.System.Data.DataColumn("YT90", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYT90)
                Me.columnYT95 = New Global.System.Data.DataColumn("YT95", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYT95)
                Me.columnCshFXNGain = New Global.System.Data.DataColumn("CshFXNGain", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCshFXNGain)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GenerateCshFXGainsRow() As sp_GenerateCshFXGainsRow
                Return CType(Me.NewRow,sp_GenerateCshFXGainsRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_GenerateCshFXGainsRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GenerateCshFXGainsRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GenerateCshFXGainsRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GenerateCshFXGainsRowChanged(Me, New sp_GenerateCshFXGainsRowChangeEvent(CType(e.Row,sp_GenerateCshFXGainsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same pattern for the event raised before a change is committed; the typed event
                ' fires after the base RowChanging event.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GenerateCshFXGainsRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GenerateCshFXGainsRowChanging(Me, New sp_GenerateCshFXGainsRowChangeEvent(CType(e.Row,sp_GenerateCshFXGainsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after a row is deleted; the row passed on is the deleted typed row.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GenerateCshFXGainsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GenerateCshFXGainsRowDeleted(Me, New sp_GenerateCshFXGainsRowChangeEvent(CType(e.Row,sp_GenerateCshFXGainsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before a deletion completes, after the base RowDeleting handlers have
                ' run.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GenerateCshFXGainsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GenerateCshFXGainsRowDeleting(Me, New sp_GenerateCshFXGainsRowChangeEvent(CType(e.Row,sp_GenerateCshFXGainsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenerateCshFXGainsRow(ByVal row As sp_GenerateCshFXGainsRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenUp = New DsProGenUp()
                ' The first wildcard accepts any number of elements from the XML Schema namespace,
                ' which is where an inline schema would appear.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' In System.Xml.Schema, a MaxOccurs of Decimal.MaxValue means unbounded.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard must occur at least once and accepts elements from the
                ' DataSet diffgram namespace, which carries the row data.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Uses the namespace of a fresh DsProGenUp instance, so the fixed value is the
                ' DataSet's default namespace, not the namespace of any particular loaded
                ' instance.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GenerateCshFXGainsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas with the same target namespace, each one is
                ' written out and compared byte for byte with the DataSet schema. A match returns
                ' without adding anything, so repeated calls do not register the same schema
                ' twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate schema, so it is cleared before each
                            ' write; otherwise bytes from the previous candidate would remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot be equal, so the byte comparison
                            ' is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams together, and the loop stops at
                                ' the end of s1 or at the first differing byte. For two 1200-byte
                                ' streams that differ at offset 500, it exits with s1.Position at
                                ' 501, which is short of 1200.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the
                                ' identical schema is already registered and type is returned as
                                ' is.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early return and on exceptions too, so both memory streams
                        ' are closed on every path out of the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with this target namespace exists or none of them matched
                ' byte for byte; the DataSet schema is then added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spSpecialRebateFeeCalculatorDataTable
            Inherits Global.System.Data.TypedTableBase(Of spSpecialRebateFeeCalculatorRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spSpecialRebateFeeCalculator"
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
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' This accessor and the four after it return cached column fields, which are Nothing
            ''' until InitClass or InitVars has assigned them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebateFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRebateFeeRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LstExRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLstExRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCMVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSCMV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spSpecialRebateFeeCalculatorRow
                Get
                    Return CType(Me.Rows(index),spSpecialRebateFeeCalculatorRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
