' Defines typed DataTable classes nested in the DsProGenBo DataSet. One holds a 15-character fund
' code with two read-only decimal totals; the other exposes a total and an asset-class column. A
' freshly built table creates its columns in InitClass. After deserialization or Clone, InitVars
' instead re-binds the cached column fields by name, so the typed column properties track the
' table's live columns on every path. Row adds, removals and DataTable change notifications are
' wrapped so callers handle typed rows and typed event arguments. GetTypedTableSchema supplies the
' schema type used when one table is serialized alone, and adds the DataSet schema to the caller's
' set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pGetTrnTotFVCostByFundByDateDataTable
            Inherits Global.System.Data.TypedTableBase(Of pGetTrnTotFVCostByFundByDateRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data, so
                ' InitClass is not run here. InitVars must follow it, or the cached column fields
                ' stay Nothing and the typed column properties return nothing usable.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field bound by InitClass or InitVars, so it is valid only once
                    ' one of those has run for this instance.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotCostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked deleted but not
                    ' yet accepted. Browsable(false) keeps it out of designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pGetTrnTotFVCostByFundByDateRow
                Get
                    ' The cast holds because NewRowFromBuilder makes every row of this table the
                    ' typed row class. An index outside 0 to Count-1 throws from the Rows
                    ' collection.
                    Return CType(Me.Rows(index),pGetTrnTotFVCostByFundByDateRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTrnTotFVCostByFundByDateRowChanging As pGetTrnTotFVCostByFundByDateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTrnTotFVCostByFundByDateRowChanged As pGetTrnTotFVCostByFundByDateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTrnTotFVCostByFundByDateRowDeleting As pGetTrnTotFVCostByFundByDateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTrnTotFVCostByFundByDateRowDeleted As pGetTrnTotFVCostByFundByDateRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpGetTrnTotFVCostByFundByDateRow(ByVal row As pGetTrnTotFVCostByFundByDateRow)
                ' Takes a row made by NewpGetTrnTotFVCostByFundByDateRow and filled by the caller.
                ' The collection rejects a row that already belongs to a table.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpGetTrnTotFVCostByFundByDateRow(ByVal qFundCode As String, ByVal TotCostFC As Decimal, ByVal TotFaceValue As Decimal) As pGetTrnTotFVCostByFundByDateRow
                ' NewRow routes through NewRowFromBuilder, so the cast always succeeds, and the
                ' row stays detached until the Add below.
                Dim rowpGetTrnTotFVCostByFundByDateRow As pGetTrnTotFVCostByFundByDateRow = CType(Me.NewRow,pGetTrnTotFVCostByFundByDateRow)
                ' Array order must match the column order added in InitClass: fund code, then
                ' TotCostFC, then TotFaceValue. Reordering either place silently swaps the two
                ' decimal totals.
                Dim columnValuesArray() As Object = New Object() {qFundCode, TotCostFC, TotFaceValue}
                ' Values are set while the row is still detached, before the Add. A fund code
                ' longer than 15 characters, or a missing one, is refused by the column limits set
                ' in InitClass.
                rowpGetTrnTotFVCostByFundByDateRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpGetTrnTotFVCostByFundByDateRow)
                Return rowpGetTrnTotFVCostByFundByDateRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema but no rows, building the new table through
                ' CreateInstance so it is of this typed class.
                Dim cln As pGetTrnTotFVCostByFundByDateDataTable = CType(MyBase.Clone,pGetTrnTotFVCostByFundByDateDataTable)
                ' Re-binds the clone's column fields to the clone's own columns; without this its
                ' typed column properties would be Nothing.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Called by the base Clone and Copy so each copy is this typed class rather than a
                ' plain DataTable.
                Return New pGetTrnTotFVCostByFundByDateDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name. A renamed or absent column leaves its field
                ' Nothing rather than throwing.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnTotCostFC = MyBase.Columns("TotCostFC")
                Me.columnTotFaceValue = MyBase.Columns("TotFaceValue")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Adds fixes the column order that ItemArray and the typed Add
                ' overload rely on.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnTotCostFC = New Global.System.Data.DataColumn("TotCostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotCostFC)
                Me.columnTotFaceValue = New Global.System.Data.DataColumn("TotFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotFaceValue)
                ' The fund code is required and capped at 15 characters. The two totals are
                ' read-only, so once a row is attached they cannot be edited, only read.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnTotCostFC.ReadOnly = true
                Me.columnTotFaceValue.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpGetTrnTotFVCostByFundByDateRow() As pGetTrnTotFVCostByFundByDateRow
                ' Returns a detached row with the table's schema; it is not counted in Rows until
                ' passed to AddpGetTrnTotFVCostByFundByDateRow.
                Return CType(Me.NewRow,pGetTrnTotFVCostByFundByDateRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' DataTable calls this for every new row, which is what makes every row here the
                ' typed class.
                Return New pGetTrnTotFVCostByFundByDateRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells DataTable which row type to use when it builds row arrays for this table.
                Return GetType(pGetTrnTotFVCostByFundByDateRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base handlers run first. The typed event is then raised only when at least one
                ' handler is attached, which avoids allocating event arguments when nobody
                ' listens.
                MyBase.OnRowChanged(e)
                If (Not (Me.pGetTrnTotFVCostByFundByDateRowChangedEvent) Is Nothing) Then
                    RaiseEvent pGetTrnTotFVCostByFundByDateRowChanged(Me, New pGetTrnTotFVCostByFundByDateRowChangeEvent(CType(e.Row,pGetTrnTotFVCostByFundByDateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged, but fires before the change is applied, with the
                ' action taken from the base arguments.
                MyBase.OnRowChanging(e)
                If (Not (Me.pGetTrnTotFVCostByFundByDateRowChangingEvent) Is Nothing) Then
                    RaiseEvent pGetTrnTotFVCostByFundByDateRowChanging(Me, New pGetTrnTotFVCostByFundByDateRowChangeEvent(CType(e.Row,pGetTrnTotFVCostByFundByDateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires after a delete is applied, with the same row cast, so handlers get the
                ' typed row even though its values are marked deleted.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pGetTrnTotFVCostByFundByDateRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pGetTrnTotFVCostByFundByDateRowDeleted(Me, New pGetTrnTotFVCostByFundByDateRowChangeEvent(CType(e.Row,pGetTrnTotFVCostByFundByDateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before a delete is applied, after the base handlers.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pGetTrnTotFVCostByFundByDateRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pGetTrnTotFVCostByFundByDateRowDeleting(Me, New pGetTrnTotFVCostByFundByDateRowChangeEvent(CType(e.Row,pGetTrnTotFVCostByFundByDateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepGetTrnTotFVCostByFundByDateRow(ByVal row As pGetTrnTotFVCostByFundByDateRow)
                ' Remove takes the row out of the table at once rather than marking it deleted, so
                ' no pending delete is left for later change tracking.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that describes this table when it is serialized on its
                ' own.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' First particle: any number of elements, from none upward, from the XML Schema
                ' namespace, validated laxly. This admits the inline schema.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second particle: exactly one element from the DataSet diffgram namespace,
                ' carrying the row data.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed attributes record the DataSet namespace and this table's type name, so
                ' a reader can map the XML back to this class.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pGetTrnTotFVCostByFundByDateDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The full DataSet schema, which the caller's set needs to resolve this table's
                ' elements.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when the set already holds a schema with the same
                ' target namespace; otherwise the schema is added at once below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes our schema once; each candidate schema is then written into
                        ' s2 and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each candidate so bytes from the previous schema
                            ' cannot linger.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter; schemas of different sizes
                            ' cannot match and skip the byte loop.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or at the
                                ' first differing byte. For two 1200-byte schemas that differ at
                                ' byte 500, ReadByte has already advanced, so s1 stops at position
                                ' 501.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The type is
                                ' returned without adding a duplicate schema. In the example
                                ' above, 501 is not 1200, so the next candidate is tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema exists for the namespace. The DataSet schema is
                ' added so the returned type can be resolved.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pGetMVFCByAssetClassDataTable
            Inherits Global.System.Data.TypedTableBase(Of pGetMVFCByAssetClassRow)
            
            ''' <summary>
            ''' The table name is set before the columns are built. BeginInit and EndInit bracket
            ''' InitClass so the column setup is applied as one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pGetMVFCByAssetClass"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but not its columns or rows. The
            ''' source table must belong to a DataSet, since each check below reads table.DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when it differs from the DataSet's. When they
                ' match, this table is left to inherit it from whichever DataSet it later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so two distinct CultureInfo objects for
                ' the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The namespace is copied only when the source overrides the DataSet's; otherwise
                ' it is inherited.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they have no
                ' DataSet-level value to defer to.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' As in the other table, InitVars re-binds the column fields after the base
                ' restores the serialized columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotMVColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field bound at construction or deserialization; it is Nothing
                    ' before either has run.
                    Return Me.columnTotMV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts all rows in the collection, including rows marked deleted but not yet
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pGetMVFCByAssetClassRow
                Get
                    ' The cast relies on every row of this table being the typed row class; an
                    ' out-of-range index throws from the Rows collection.
                    Return CType(Me.Rows(index),pGetMVFCByAssetClassRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These are typed counterparts of the DataTable row events, declared with this table's
            ''' own handler type.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetMVFCByAssetClassRowChanging As pGetMVFCByAssetClassRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetMVFCByAssetClassRowChanged As pGetMVFCByAssetClassRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
