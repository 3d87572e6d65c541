' Defines typed DataTable classes nested in the DsProGenAc DataSet: a pricing-transaction table
' with eleven fixed columns and a single-column GAV table. Rows are created through the base
' NewRow, which calls NewRowFromBuilder to produce the typed row class, and are then filled
' positionally through ItemArray. The base DataTable change and delete notifications are
' overridden to re-raise typed events after the base handling. Clone and deserialization rebind
' the column fields by name through InitVars. GetTypedTableSchema describes the table for XML
' serialization and adds the DataSet schema to a set only when no byte-identical copy is already
' there.
Option Strict On
Option Explicit On


Namespace RS_AssetClassPricingService
    
    Partial Public Class DsProGenAc
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pBoAAAACPricingTrnMainRecDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoAAAACPricingTrnMainRecRow)
            
            ''' <summary>
            ''' Typed counterparts of the base row events, raised from the OnRow* overrides below
            ''' with the row already cast to pBoAAAACPricingTrnMainRecRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAACPricingTrnMainRecRowChanged As pBoAAAACPricingTrnMainRecRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAACPricingTrnMainRecRowDeleting As pBoAAAACPricingTrnMainRecRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAACPricingTrnMainRecRowDeleted As pBoAAAACPricingTrnMainRecRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpBoAAAACPricingTrnMainRecRow(ByVal row As pBoAAAACPricingTrnMainRecRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The arguments are assigned by position, so their order must match the order in which
            ''' InitClass adds the columns. For example, the fifth value, NAV, lands in the fifth
            ''' column, NAV. A string that is too long for its column, such as a 16-character
            ''' uFundCode against MaxLength 15, is rejected by the table. So is a Nothing for the
            ''' non-nullable uFundCode or CloseFlag.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpBoAAAACPricingTrnMainRecRow(ByVal uFundCode As String, ByVal uFundName As String, ByVal ValueDate As Date, ByVal LastValueDate As Date, ByVal NAV As Decimal, ByVal BuyPrice As Double, ByVal SellPrice As Double, ByVal LastBuyPrice As Double, ByVal LastSellPrice As Double, ByVal Check1 As Decimal, ByVal CloseFlag As String) As pBoAAAACPricingTrnMainRecRow
                ' NewRow goes through NewRowFromBuilder, so this cast to the typed row always
                ' succeeds.
                Dim rowpBoAAAACPricingTrnMainRecRow As pBoAAAACPricingTrnMainRecRow = CType(Me.NewRow,pBoAAAACPricingTrnMainRecRow)
                Dim columnValuesArray() As Object = New Object() {uFundCode, uFundName, ValueDate, LastValueDate, NAV, BuyPrice, SellPrice, LastBuyPrice, LastSellPrice, Check1, CloseFlag}
                rowpBoAAAACPricingTrnMainRecRow.ItemArray = columnValuesArray
                ' The row stays detached until this Add. If Add throws, the row is not returned
                ' and the table is unchanged.
                Me.Rows.Add(rowpBoAAAACPricingTrnMainRecRow)
                Return rowpBoAAAACPricingTrnMainRecRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a fresh instance made by CreateInstance.
                ' The typed column fields must then be pointed at the clone's own columns.
                Dim cln As pBoAAAACPricingTrnMainRecDataTable = CType(MyBase.Clone,pBoAAAACPricingTrnMainRecDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pBoAAAACPricingTrnMainRecDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each column field by looking up its name in the table's Columns collection.
            ''' A name not found there leaves that field Nothing, so these strings must match the
            ''' names used in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnuFundCode = MyBase.Columns("uFundCode")
                Me.columnuFundName = MyBase.Columns("uFundName")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnLastValueDate = MyBase.Columns("LastValueDate")
                Me.columnNAV = MyBase.Columns("NAV")
                Me.columnBuyPrice = MyBase.Columns("BuyPrice")
                Me.columnSellPrice = MyBase.Columns("SellPrice")
                Me.columnLastBuyPrice = MyBase.Columns("LastBuyPrice")
                Me.columnLastSellPrice = MyBase.Columns("LastSellPrice")
                Me.columnCheck1 = MyBase.Columns("Check1")
                Me.columnCloseFlag = MyBase.Columns("CloseFlag")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the same order that the AddpBoAAAACPricingTrnMainRecRow
                ' value array uses.
                Me.columnuFundCode = New Global.System.Data.DataColumn("uFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnuFundCode)
                Me.columnuFundName = New Global.System.Data.DataColumn("uFundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnuFundName)
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnLastValueDate = New Global.System.Data.DataColumn("LastValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastValueDate)
                Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAV)
                Me.columnBuyPrice = New Global.System.Data.DataColumn("BuyPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyPrice)
                Me.columnSellPrice = New Global.System.Data.DataColumn("SellPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSellPrice)
                Me.columnLastBuyPrice = New Global.System.Data.DataColumn("LastBuyPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastBuyPrice)
                Me.columnLastSellPrice = New Global.System.Data.DataColumn("LastSellPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastSellPrice)
                Me.columnCheck1 = New Global.System.Data.DataColumn("Check1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheck1)
                Me.columnCloseFlag = New Global.System.Data.DataColumn("CloseFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseFlag)
                ' Only uFundName, LastBuyPrice and LastSellPrice are left nullable. Every other
                ' column refuses DBNull.
                Me.columnuFundCode.AllowDBNull = false
                Me.columnuFundCode.MaxLength = 15
                Me.columnuFundName.MaxLength = 350
                Me.columnValueDate.AllowDBNull = false
                Me.columnLastValueDate.AllowDBNull = false
                Me.columnNAV.AllowDBNull = false
                Me.columnBuyPrice.AllowDBNull = false
                Me.columnSellPrice.AllowDBNull = false
                Me.columnCheck1.AllowDBNull = false
                Me.columnCloseFlag.AllowDBNull = false
                ' CloseFlag holds at most one character and must be present.
                Me.columnCloseFlag.MaxLength = 1
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpBoAAAACPricingTrnMainRecRow() As pBoAAAACPricingTrnMainRecRow
                ' Returns a detached row that has no values yet. It must be filled and then passed
                ' to AddpBoAAAACPricingTrnMainRecRow, or it never appears in Rows.
                Return CType(Me.NewRow,pBoAAAACPricingTrnMainRecRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this, so every row the table creates is the typed class
                ' that the casts elsewhere rely on.
                Return New pBoAAAACPricingTrnMainRecRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type this table holds, keeping it in line with
                ' NewRowFromBuilder.
                Return GetType(pBoAAAACPricingTrnMainRecRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so the typed event fires only after the base
                ' notification completes.
                MyBase.OnRowChanged(e)
                RaiseEvent pBoAAAACPricingTrnMainRecRowChanged(Me, New pBoAAAACPricingTrnMainRecRowChangeEvent(CType(e.Row,pBoAAAACPricingTrnMainRecRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pBoAAAACPricingTrnMainRecRowChanging(Me, New pBoAAAACPricingTrnMainRecRowChangeEvent(CType(e.Row,pBoAAAACPricingTrnMainRecRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pBoAAAACPricingTrnMainRecRowDeleted(Me, New pBoAAAACPricingTrnMainRecRowChangeEvent(CType(e.Row,pBoAAAACPricingTrnMainRecRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pBoAAAACPricingTrnMainRecRowDeleting(Me, New pBoAAAACPricingTrnMainRecRowChangeEvent(CType(e.Row,pBoAAAACPricingTrnMainRecRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepBoAAAACPricingTrnMainRecRow(ByVal row As pBoAAAACPricingTrnMainRecRow)
                ' Rows.Remove detaches the row at once instead of marking it Deleted, so it is not
                ' tracked as a pending deletion.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type has two wildcard elements and two fixed attributes.
                ' Its side effect is to ensure the DataSet's schema is present in xs.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenAc = New DsProGenAc()
                ' The first wildcard allows any number of XML Schema elements, zero included,
                ' because Decimal.MaxValue serves as unbounded.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one diffgram element, with MaxOccurs left
                ' at its default.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The attribute values are fixed to the DataSet namespace and this table's type
                ' name, so a reader can map the element back to this class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pBoAAAACPricingTrnMainRecDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for the same target namespace is there
                ' anything to compare. Otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes the DataSet schema once into s1. Each candidate schema is
                        ' written into s2, which is reset to length 0 first, so the two streams
                        ' can be compared.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A candidate of a different serialized length is skipped without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or at the
                                ' first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the read has run to the end of s1, the schema counts as
                                ' already present. The type is returned without adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every path, including the early Return inside
                        ' the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or when no candidate matched, so the
                ' DataSet schema is added here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetUFundGAVDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetUFundGAVRow)
            
            ''' <summary>
            ''' Holds the table's one typed column and is exposed through GAVColumn.
            ''' </summary>
            Private columnGAV As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Columns are set up between BeginInit and EndInit, so the table is in
                ' initialization mode while InitClass runs.
                MyBase.New
                Me.TableName = "sp_GetUFundGAV"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies the table settings from an existing table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise the new table keeps inheriting. Locales
                ' are compared through their string form.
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
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then binds the typed field to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted but not yet
                    ' removed.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetUFundGAVRow
                Get
                    ' An index outside 0 to Count minus 1 throws. The cast holds as long as rows
                    ' come from this table's own row factory.
                    Return CType(Me.Rows(index),sp_GetUFundGAVRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events for the GAV table, following the same pattern as the pricing
            ''' table's events.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetUFundGAVRowChanging As sp_GetUFundGAVRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetUFundGAVRowChanged As sp_GetUFundGAVRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetUFundGAVRowDeleting As sp_GetUFundGAVRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetUFundGAVRowDeleted As sp_GetUFundGAVRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
