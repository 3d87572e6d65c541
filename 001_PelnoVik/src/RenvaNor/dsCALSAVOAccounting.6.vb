' Defines parts of the typed DataSet dsCALSAVOAccounting: the schema method of
' BoAAAGLMapLibraryCalsavoDataTable, the whole paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable
' with two required string columns, and the constructors of
' paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable. A table's default constructor names the
' table and builds its columns through InitClass. Its copy and deserialization constructors get
' their shape from elsewhere and then bind the column fields by name through InitVars. Rows are
' made through NewRowFromBuilder, so the indexer and the change and delete overrides can cast
' e.Row to the typed row. Each GetTypedTableSchema returns a type that accepts schema and diffgram
' content, and adds the DataSet schema to the caller's set unless a matching one is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class dsCALSAVOAccounting
        Inherits System.Data.DataSet
        
        Partial Public Class BoAAAGLMapLibraryCalsavoDataTable
            Inherits TypedTableBase(Of BoAAAGLMapLibraryCalsavoRow)
            
            ''' <summary>
            ''' Builds the complex type that XML serialization uses for this table: a sequence of
            ''' two wildcards plus two fixed attributes. It also makes sure the DataSet's schema is
            ''' in xs. The returned type is the same whether or not xs changes; only that side
            ''' effect differs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new dsCALSAVOAccounting is created only to read its Namespace and its
                ' serializable schema; none of its data reaches the result.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' First wildcard: elements from the XML Schema namespace, zero or more of them, so
                ' an inline schema may be present or absent.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how the schema object model expresses an unbounded
                ' maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard content only where a matching schema is known
                ' and accepts the rest unchecked.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: the diffgram namespace, required at least once; MaxOccurs keeps
                ' its default of 1.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Ties the type to the Namespace value of the DataSet.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed tableTypeName is a literal copy of the class name and does not follow
                ' a rename of the class.
                attribute2.FixedValue = "BoAAAGLMapLibraryCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' dsSchema is the schema that is either matched against the schemas already in xs
                ' or added to it.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is only needed when xs already holds a schema for the same target
                ' namespace; otherwise execution falls through to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the new schema's bytes, written once. s2 is reused for each
                        ' candidate and cleared with SetLength(0) before every write, so bytes
                        ' from an earlier, longer candidate cannot remain.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first as a cheap filter. For example, a
                            ' 900-byte candidate against a 1000-byte dsSchema is skipped without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream. The loop stops at the
                                ' end of s1 or after a pair that differs. For two 1000-byte
                                ' streams that first differ at the 10th byte, it stops with
                                ' s1.Position at 10, which is not 1000.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the type is returned at once
                                ' and xs is left unchanged, so the same schema is not added a
                                ' second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every way out of the Try, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the target namespace, or when no schema under
                ' it matched. In the second case xs ends up with more than one schema for that
                ' namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable
            Inherits TypedTableBase(Of paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
            
            ''' <summary>
            ''' Holds the qBankAccNo column. InitClass sets it when the table is built, and InitVars
            ''' sets it again after cloning or deserialization.
            ''' </summary>
            Private columnqBankAccNo As DataColumn
            
            ''' <summary>
            ''' Holds the BankGL column and is set by the same two methods as columnqBankAccNo.
            ''' </summary>
            Private columnBankGL As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "paaDORDAVIOBankAccountCalsavoSelectBankGL"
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
                ' Locales are compared by their string form, so two culture objects for the same
                ' culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied as they are, with no comparison against
                ' the DataSet.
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
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    ' Returns the field set by InitClass or InitVars. It is Nothing if InitVars
                    ' found no column of that name.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankGLColumn() As DataColumn
                Get
                    Return Me.columnBankGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Equals Rows.Count, so it includes rows marked Deleted that are not yet
                    ' accepted. Browsable(false) hides it from designer property lists.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOBankAccountCalsavoSelectBankGLRow
                Get
                    ' Typed indexer over Rows. An index outside 0 to Count-1 throws from the Rows
                    ' collection. The cast holds because NewRowFromBuilder makes every row of this
                    ' type.
                    Return CType(Me.Rows(index),paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events are raised by the On… overrides below, each after the
            ''' matching base DataTable event handling.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccountCalsavoSelectBankGLRowChanging As paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccountCalsavoSelectBankGLRowChanged As paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccountCalsavoSelectBankGLRowDeleting As paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccountCalsavoSelectBankGLRowDeleted As paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOBankAccountCalsavoSelectBankGLRow(ByVal row As paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
                ' Adds a typed row made by this table, for example one from
                ' NewpaaDORDAVIOBankAccountCalsavoSelectBankGLRow. Rows.Add rejects a row that
                ' already belongs to another table.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOBankAccountCalsavoSelectBankGLRow(ByVal qBankAccNo As String, ByVal BankGL As String) As paaDORDAVIOBankAccountCalsavoSelectBankGLRow
                ' Creates, fills and adds a row in one call, then returns it. The values go into
                ' ItemArray as qBankAccNo then BankGL, the order in which InitClass adds the
                ' columns. The limits set there apply, so ("ACC-001", "1234567") fails because the
                ' second value has 7 characters and BankGL allows 6.
                Dim rowpaaDORDAVIOBankAccountCalsavoSelectBankGLRow As paaDORDAVIOBankAccountCalsavoSelectBankGLRow = CType(Me.NewRow,paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
                Dim columnValuesArray() As Object = New Object() {qBankAccNo, BankGL}
                rowpaaDORDAVIOBankAccountCalsavoSelectBankGLRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpaaDORDAVIOBankAccountCalsavoSelectBankGLRow)
                Return rowpaaDORDAVIOBankAccountCalsavoSelectBankGLRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema.
                ' InitVars then reads the column fields again from the clone's own Columns, so
                ' they point at columns in the clone's collection.
                Dim cln As paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable = CType(MyBase.Clone,paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Base methods such as Clone call this to get an instance of this typed class
                ' instead of a plain DataTable.
                Return New paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks the columns up by name; a name missing from Columns leaves its field
                ' Nothing. Every path that fills Columns without InitClass relies on this method.
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnBankGL = MyBase.Columns("BankGL")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Both columns are strings mapped as XML elements. They are added in the order
                ' qBankAccNo then BankGL, and the value array in
                ' AddpaaDORDAVIOBankAccountCalsavoSelectBankGLRow depends on that order.
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnBankGL = New DataColumn("BankGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankGL)
                ' Both columns refuse DBNull and have no default, so Rows.Add fails for a new row
                ' until both values are set. Strings are capped at 20 characters for qBankAccNo
                ' and 6 for BankGL, and a longer value is rejected when it is assigned.
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnBankGL.AllowDBNull = false
                Me.columnBankGL.MaxLength = 6
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOBankAccountCalsavoSelectBankGLRow() As paaDORDAVIOBankAccountCalsavoSelectBankGLRow
                ' Returns a detached row with this table's columns. It is not in Rows until it is
                ' passed to AddpaaDORDAVIOBankAccountCalsavoSelectBankGLRow.
                Return CType(Me.NewRow,paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row the table creates goes through here, which is why the casts in Item
                ' and in the event overrides hold.
                Return New paaDORDAVIOBankAccountCalsavoSelectBankGLRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class this table holds.
                Return GetType(paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Base handling runs first. The typed event is raised only if it has subscribers,
                ' and it carries the cast row together with the same e.Action. The three overrides
                ' below follow the same pattern.
                MyBase.OnRowChanged(e)
                If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccountCalsavoSelectBankGLRowChanged(Me, New paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectBankGLRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before a change to a row is applied, so handlers see the row's values
                ' from before the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccountCalsavoSelectBankGLRowChanging(Me, New paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectBankGLRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Raised after a row is deleted. The row is then in the Deleted state, and reading
                ' its current values throws.
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectBankGLRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccountCalsavoSelectBankGLRowDeleted(Me, New paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectBankGLRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before a row is deleted, while its values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectBankGLRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccountCalsavoSelectBankGLRowDeleting(Me, New paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectBankGLRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOBankAccountCalsavoSelectBankGLRow(ByVal row As paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
                ' Rows.Remove takes the row out of the collection at once instead of marking it
                ' Deleted, so no pending delete is kept for a later update to a data source.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the same kind of schema type as
            ''' BoAAAGLMapLibraryCalsavoDataTable.GetTypedTableSchema, with the same check against
            ''' schemas already in xs. Only the fixed tableTypeName differs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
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
                ' The only value that differs from the other table's method: this class's name,
                ' copied as a literal.
                attribute2.FixedValue = "paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Uses the same byte-by-byte loop as the other table's method, and
                                ' reaching the end of s1 again leaves xs unchanged.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' As in the other table's method, the schema is added when no schema for this
                ' namespace matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable
            Inherits TypedTableBase(Of paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "paaDORDAVIOBankAccCalsavoLookupByPaymentEntity"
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
                ' After the base class restores the table from info, InitVars binds this class's
                ' column fields to the restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            
            
            
            
        End Class
        
    End Class
    
End Namespace
