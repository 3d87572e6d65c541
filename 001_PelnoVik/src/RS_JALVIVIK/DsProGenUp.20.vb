' Nested strongly typed DataTable classes for the DsProGenUp DataSet, each wrapping DataTable with
' typed rows, typed row events and XML schema support. GetTypedTableSchema builds the XML schema
' type that describes one table and registers the DataSet's schema with the caller's XmlSchemaSet,
' but only if an identical copy is not already there. Every table constructor follows the same
' order: set TableName, then BeginInit, InitClass and EndInit. The serialization constructors and
' Clone call InitVars after the base class has rebuilt the table. The second table defines no
' columns, while the third keeps one DataColumn field per column.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRow)
            
            ''' <summary>
            ''' Returns a complex type whose content is a sequence of any XML Schema elements
            ''' followed by a required diffgram element, with fixed attributes naming the table
            ''' type. It also makes sure the DataSet schema is in xs. It compares byte by byte so
            ''' the same schema is not added twice when several tables of one DataSet register with
            ''' the same set.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is created here only to read its Namespace and its
                ' serializable schema; no rows are loaded into it.
                Dim ds As DsProGenUp = New DsProGenUp()
                ' MinOccurs 0 and MaxOccurs Decimal.MaxValue allow any number of inline XML Schema
                ' elements, including none, and Lax processing validates them only when a matching
                ' schema is known.
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' MaxOccurs is left at its default of 1, so together with MinOccurs 1 exactly one
                ' diffgram element must follow the optional schema elements.
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values, so a document that matches this type must
                ' name the DataSet namespace and this exact table type.
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when the set already holds a schema for the same
                ' target namespace; otherwise control goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1 and reused for every
                        ' candidate schema in the loop.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Schema.XmlSchema)
                            ' s2 is reused across candidates, so it is truncated first; otherwise
                            ' bytes from an earlier, longer schema would remain after the new
                            ' ones.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first rejects most candidates cheaply: a 1200-byte
                            ' and a 1180-byte serialization are skipped without reading either
                            ' stream.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together one byte per ReadByte call while
                                ' the bytes agree. For two equal 3-byte streams, s1.Position goes
                                ' 0, 1, 2, 3 and the loop stops at the end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been consumed, the candidate is treated as the same
                                ' schema and the method returns before xs.Add, leaving the set
                                ' unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally closes both memory streams whether the method returns early,
                        ' finishes the loop or throws while writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with this target namespace exists, or none of them
                ' matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class pBoAAAUPricingTrnMCRExtRoundAdjDataTable
            Inherits TypedTableBase(Of pBoAAAUPricingTrnMCRExtRoundAdjRow)
            
            ''' <summary>
            ''' Sets the table name before initialization. It brackets InitClass with BeginInit and
            ''' EndInit so that any column setup is applied in one initialization pass; InitClass is
            ''' empty here, so the table has no columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pBoAAAUPricingTrnMCRExtRoundAdj"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table. CaseSensitive, Locale and Namespace are
            ''' copied only when they differ from the owning DataSet, so settings that are not
            ''' copied keep their defaults. Prefix and MinimumCapacity are always copied, and rows
            ''' and columns are not. table.DataSet is dereferenced, so a table with no DataSet
            ''' raises a NullReferenceException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, which gives the culture name, so two
                ' CultureInfo objects for the same culture count as equal.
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
            ''' The base constructor restores the table from serialized data, and then InitVars runs
            ''' so that any cached column references point at the restored columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Browsable(false) hides this property from the designer's property grid. Rows.Count
            ''' includes rows marked Deleted until changes are accepted.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the untyped row at index to the typed row class; an index outside 0 to Count -
            ''' 1 raises the exception that the Rows collection throws.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As pBoAAAUPricingTrnMCRExtRoundAdjRow
                Get
                    Return CType(Me.Rows(index),pBoAAAUPricingTrnMCRExtRoundAdjRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the OnRow overrides below, after the base
            ''' DataTable events have fired.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAUPricingTrnMCRExtRoundAdjRowChanging As pBoAAAUPricingTrnMCRExtRoundAdjRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAUPricingTrnMCRExtRoundAdjRowChanged As pBoAAAUPricingTrnMCRExtRoundAdjRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAUPricingTrnMCRExtRoundAdjRowDeleting As pBoAAAUPricingTrnMCRExtRoundAdjRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAUPricingTrnMCRExtRoundAdjRowDeleted As pBoAAAUPricingTrnMCRExtRoundAdjRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewpBoAAAUPricingTrnMCRExtRoundAdjRow on this table;
            ''' DataRowCollection.Add rejects a row that belongs to another table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpBoAAAUPricingTrnMCRExtRoundAdjRow(ByVal row As pBoAAAUPricingTrnMCRExtRoundAdjRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a typed row and assigns an empty ItemArray, so no column is set explicitly.
            ''' It then appends the row and returns it, so the caller gets a row already in the
            ''' table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpBoAAAUPricingTrnMCRExtRoundAdjRow() As pBoAAAUPricingTrnMCRExtRoundAdjRow
                Dim rowpBoAAAUPricingTrnMCRExtRoundAdjRow As pBoAAAUPricingTrnMCRExtRoundAdjRow = CType(Me.NewRow,pBoAAAUPricingTrnMCRExtRoundAdjRow)
                Dim columnValuesArray() As Object = New Object() {}
                rowpBoAAAUPricingTrnMCRExtRoundAdjRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpBoAAAUPricingTrnMCRExtRoundAdjRow)
                Return rowpBoAAAUPricingTrnMCRExtRoundAdjRow
            End Function
            
            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance and copies the schema without
            ''' rows. InitVars then rebinds the cached columns on the copy.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pBoAAAUPricingTrnMCRExtRoundAdjDataTable = CType(MyBase.Clone,pBoAAAUPricingTrnMCRExtRoundAdjDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Clone and Copy rely on this override to create the typed class; without it the CType
            ''' in Clone would receive a plain DataTable and fail.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pBoAAAUPricingTrnMCRExtRoundAdjDataTable()
            End Function
            
            ''' <summary>
            ''' The table declares no column fields, so there are no cached references to rebind.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' The new row is detached: it carries the table's schema but is not in Rows until it
            ''' is added.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpBoAAAUPricingTrnMCRExtRoundAdjRow() As pBoAAAUPricingTrnMCRExtRoundAdjRow
                Return CType(Me.NewRow,pBoAAAUPricingTrnMCRExtRoundAdjRow)
            End Function
            
            ''' <summary>
            ''' DataTable.NewRow calls this override, which is why NewRow always produces
            ''' pBoAAAUPricingTrnMCRExtRoundAdjRow instances that the typed casts can accept.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pBoAAAUPricingTrnMCRExtRoundAdjRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the DataTable infrastructure so that row arrays it
            ''' creates use this type.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pBoAAAUPricingTrnMCRExtRoundAdjRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so subscribers to the untyped RowChanged event see the
            ''' change before the typed event is raised with the same row and action.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent pBoAAAUPricingTrnMCRExtRoundAdjRowChanged(Me, New pBoAAAUPricingTrnMCRExtRoundAdjRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnMCRExtRoundAdjRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed; the typed event gets the same DataRowAction as
            ''' the base event.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pBoAAAUPricingTrnMCRExtRoundAdjRowChanging(Me, New pBoAAAUPricingTrnMCRExtRoundAdjRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnMCRExtRoundAdjRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' After deletion the row is still available in its Deleted state, and the typed event
            ''' passes it on.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pBoAAAUPricingTrnMCRExtRoundAdjRowDeleted(Me, New pBoAAAUPricingTrnMCRExtRoundAdjRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnMCRExtRoundAdjRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires while the row is still present, before the deletion takes effect.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pBoAAAUPricingTrnMCRExtRoundAdjRowDeleting(Me, New pBoAAAUPricingTrnMCRExtRoundAdjRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnMCRExtRoundAdjRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row at once, which differs from Delete: it leaves no
            ''' Deleted row behind to be sent as a deletion when changes are saved.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepBoAAAUPricingTrnMCRExtRoundAdjRow(ByVal row As pBoAAAUPricingTrnMCRExtRoundAdjRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema construction and duplicate check as the other table's
            ''' GetTypedTableSchema. Only the tableTypeName fixed value differs, so both tables
            ''' register the same DataSet schema, and whichever runs second finds it already in xs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                Dim ds As DsProGenUp = New DsProGenUp()
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This value must match the class name so that the schema points to this table
                ' type.
                attribute2.FixedValue = "pBoAAAUPricingTrnMCRExtRoundAdjDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Schema.XmlSchema)
                            ' Clearing the reused buffer keeps each candidate's comparison
                            ' independent of the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the end of s1 or at the first byte pair that
                                ' differs; the Position check that follows decides the result.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every exit path, including the early Return
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoAAAUPricingSwitchTrnDataTable
            Inherits TypedTableBase(Of BoAAAUPricingSwitchTrnRow)
            
            ''' <summary>
            ''' One DataColumn field per column of this table, from the value date through the
            ''' key-in user; each stays Nothing until it is assigned.
            ''' </summary>
            Private columnqValDate As DataColumn
            
            Private columnRefFundCode As DataColumn
            
            Private columnFundFrom As DataColumn
            
            Private columnFundTo As DataColumn
            
            Private columnqCurrencyPair As DataColumn
            
            Private columnSwitchExRate As DataColumn
            
            Private columnUnitFrom As DataColumn
            
            Private columnUnitTo As DataColumn
            
            Private columnAmountFrom As DataColumn
            
            Private columnAmountTo As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' Same initialization order as the other tables: the name first, then InitClass inside
            ''' BeginInit and EndInit, so the column setup is applied in one pass.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "BoAAAUPricingSwitchTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings only when they differ from the owning DataSet, plus
            ''' Prefix and MinimumCapacity. It needs table.DataSet to be non-null, and it copies
            ''' neither columns nor rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            
            ''' <summary>
            ''' InitVars must run after the base constructor, because the columns exist only once
            ''' deserialization has rebuilt the table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
        End Class
        
    End Class
    
End Namespace
