' Defines part of the typed DataSet DsProGenBo: the tail of one typed table for
' rounding-adjustment rows and a complete two-column typed table for active fund list rows. Each
' table turns the generic DataTable row and event hooks into typed ones. It builds its rows
' through NewRowFromBuilder and raises its own Changing, Changed, Deleting and Deleted events
' after the base handlers run. GetTypedTableSchema describes a table for XML serialization and
' makes sure the owning DataSet's schema is added to the caller's schema set only once. The fund
' list table keeps cached DataColumn fields, which InitClass sets on construction and InitVars
' sets again after a clone or deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable
            Inherits TypedTableBase(Of pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this whenever it creates a row, for example in NewRow or while
                ' loading data, so every row of this table is the typed row class; the casts in
                ' the event overrides below depend on that.
                Return New pLorvoVexSettlementTrnSelectTotRoundingAdjRow(builder)
            End Function
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type when it builds typed row arrays, so it must match
                ' the class returned by NewRowFromBuilder.
                Return GetType(pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
            End Function
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so listeners on the untyped RowChanged event see
                ' the change before listeners on the typed event.
                MyBase.OnRowChanged(e)
                RaiseEvent pLorvoVexSettlementTrnSelectTotRoundingAdjRowChanged(Me, New pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectTotRoundingAdjRow), e.Action))
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Raised before the change is committed; an exception thrown by a handler
                ' propagates out of the pending change.
                RaiseEvent pLorvoVexSettlementTrnSelectTotRoundingAdjRowChanging(Me, New pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectTotRoundingAdjRow), e.Action))
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The row is already in the Deleted state here, so reading its current column
                ' values would throw.
                RaiseEvent pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeleted(Me, New pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectTotRoundingAdjRow), e.Action))
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Raised while the row can still be read, before it is marked Deleted.
                RaiseEvent pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeleting(Me, New pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectTotRoundingAdjRow), e.Action))
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexSettlementTrnSelectTotRoundingAdjRow(ByVal row As pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
                ' Rows.Remove takes the row out of the collection entirely instead of marking it
                ' Deleted, so a later adapter update will not see it as a deletion.
                Me.Rows.Remove(row)
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                ' Serves as the XmlSchemaProvider method: it returns a complex type that lets any
                ' XML Schema content through, followed by a diffgram element, and it registers the
                ' DataSet schema in xs as a side effect.
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' with lax validation, so an inline schema may be present or absent.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                ' The second wildcard needs exactly one diffgram element; MaxOccurs keeps its
                ' default of 1.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attribute values tie the serialized content to this DataSet namespace and
                ' this table type name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' Schemas already registered under the same target namespace are compared byte for
                ' byte, so the same schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schemaItem As Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, and each candidate is
                        ' written to s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schemaItem = CType(schemas.Current,Schema.XmlSchema)
                            ' s2 is truncated before each candidate so that bytes left over from a
                            ' longer earlier schema do not affect the length check.
                            s2.SetLength(0)
                            schemaItem.Write(s2)
                            ' Schemas of different lengths cannot match, so the byte loop only
                            ' runs when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream until s1 is exhausted or a pair
                                ' differs. For two 1200-byte schemas that differ at byte 500, the
                                ' loop stops with s1.Position at 501, so the candidate is skipped.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' The whole of s1 was consumed, so the candidate matched; the type
                                ' is returned without touching xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams even when the match returns from
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema exists for the namespace, or when every registered
                ' candidate differed.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionMstHstSelectActiveFundListDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectActiveFundListRow)
            
            ''' <summary>
            ''' Cached column references that the typed row class and the column properties use.
            ''' InitClass sets them when the columns are created, and InitVars sets them again when
            ''' the columns already exist.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnUTFlag As DataColumn
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit wrap the column setup, so the table is finalized only once
                ' both columns and their constraints are in place.
                MyBase.New
                Me.TableName = "pLorvoVexPositionMstHstSelectActiveFundList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, so only the
                ' cached fields need rebinding, by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As DataColumn
                Get
                    Return Me.columnUTFlag
                End Get
            End Property
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' The count includes rows in the Deleted state that have not yet been
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectActiveFundListRow
                Get
                    ' An index outside 0 to Count - 1 throws from the Rows collection.
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectActiveFundListRow)
                End Get
            End Property
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectActiveFundListRowChanging As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectActiveFundListRowChanged As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectActiveFundListRowDeleting As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectActiveFundListRowDeleted As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectActiveFundListRow(ByVal row As pLorvoVexPositionMstHstSelectActiveFundListRow)
                ' The row must come from this table's NewRow or
                ' NewpLorvoVexPositionMstHstSelectActiveFundListRow, and it must not already
                ' belong to a table.
                Me.Rows.Add(row)
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionMstHstSelectActiveFundListRow(ByVal qFundCode As String, ByVal UTFlag As Short) As pLorvoVexPositionMstHstSelectActiveFundListRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row succeeds.
                Dim r As pLorvoVexPositionMstHstSelectActiveFundListRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectActiveFundListRow)
                ' The array order must match the column order that InitClass adds: qFundCode
                ' first, then UTFlag.
                Dim columnValuesArray() As Object = New Object() {qFundCode, UTFlag}
                ' Constraints are checked on assignment; for example, a 16-character qFundCode
                ' exceeds MaxLength 15 and throws before the row is added.
                r.ItemArray = columnValuesArray
                Me.Rows.Add(r)
                Return r
            End Function
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the column definitions through CreateInstance, but the
                ' cached fields of the copy are still unset until InitVars binds them by name.
                Dim cln As pLorvoVexPositionMstHstSelectActiveFundListDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectActiveFundListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone and Copy call this, so the copies stay of this typed class.
                Return New pLorvoVexPositionMstHstSelectActiveFundListDataTable()
            End Function
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The lookups use column names, so these strings must match the names used in
                ' InitClass, or the fields become Nothing.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnUTFlag = MyBase.Columns("UTFlag")
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' qFundCode is a String column and UTFlag is a Short column, both mapped as XML
                ' elements.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnUTFlag = New DataColumn("UTFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFlag)
                ' Only qFundCode is required and length-limited; UTFlag accepts DBNull.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectActiveFundListRow() As pLorvoVexPositionMstHstSelectActiveFundListRow
                ' Returns a detached row that has its column defaults; it joins the table only
                ' through an Add call.
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectActiveFundListRow)
            End Function
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Keeps every row in this table typed, so the casts in Item and in the event
                ' overrides succeed.
                Return New pLorvoVexPositionMstHstSelectActiveFundListRow(builder)
            End Function
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexPositionMstHstSelectActiveFundListRow)
            End Function
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed Changed event fires after the untyped RowChanged event, with the same
                ' row and action.
                RaiseEvent pLorvoVexPositionMstHstSelectActiveFundListRowChanged(Me, New pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectActiveFundListRow), e.Action))
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Listeners can inspect the proposed values before they are committed; an
                ' exception thrown here propagates out of the change.
                RaiseEvent pLorvoVexPositionMstHstSelectActiveFundListRowChanging(Me, New pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectActiveFundListRow), e.Action))
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' By this point the row is Deleted, so handlers should use only the original
                ' version of its values.
                RaiseEvent pLorvoVexPositionMstHstSelectActiveFundListRowDeleted(Me, New pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectActiveFundListRow), e.Action))
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Raised before the row is marked Deleted, while its current values can still be
                ' read.
                RaiseEvent pLorvoVexPositionMstHstSelectActiveFundListRowDeleting(Me, New pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectActiveFundListRow), e.Action))
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionMstHstSelectActiveFundListRow(ByVal row As pLorvoVexPositionMstHstSelectActiveFundListRow)
                ' Removes the row outright instead of marking it Deleted, so no delete is pending
                ' for a later adapter update.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
