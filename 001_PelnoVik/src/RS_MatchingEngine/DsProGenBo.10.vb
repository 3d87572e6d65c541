' Holds the tail of one typed table and the whole of a second one, both nested in a typed DataSet.
' Each table builds its typed rows through NewRowFromBuilder, so casts from e.Row or Rows(index)
' to the typed row class hold. The base DataTable's change and delete notifications pass through
' the OnRow* overrides, which re-raise them as typed events only when something has subscribed.
' The second table's columns are created once by InitClass in its public constructor, while
' InitVars re-binds the cached column fields by name after cloning or deserialization.
' GetTypedTableSchema publishes the table's XML schema and registers the DataSet schema in the
' caller's schema set when it is not already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
            
            ''' <summary>
            ''' DataTable calls this for every row it creates, whether through NewRow or while
            ''' loading data, so every row in this table is the typed row class and the CType casts
            ''' in the event overrides below cannot fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pLorvoVexSettlementTrnSelectTotRoundingAdjRow(builder)
            End Function
            
            ''' <summary>
            ''' The base table uses this type when it needs the row class without an instance, for
            ''' example when building typed row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so plain RowChanged listeners on DataTable fire before the
            ''' typed event. Testing the backing delegate field for Nothing avoids building event
            ''' args when nobody listens.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnSelectTotRoundingAdjRowChanged(Me, New pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectTotRoundingAdjRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' RowChanging fires before the change is committed, so a typed handler that throws
            ''' here stops the change from being applied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnSelectTotRoundingAdjRowChanging(Me, New pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectTotRoundingAdjRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this runs the row is in the Deleted state, so handlers should read its
            ''' values with DataRowVersion.Original rather than the current version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeleted(Me, New pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectTotRoundingAdjRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires while the row still holds its current values, before its state changes to
            ''' Deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeleting(Me, New pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectTotRoundingAdjRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row at once instead of marking it Deleted, so no pending
            ''' delete is left for a later data adapter update; use the row's Delete method when the
            ''' deletion has to reach the database.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexSettlementTrnSelectTotRoundingAdjRow(ByVal row As pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Acts as the XmlSchemaProvider. It returns a complex type holding an inline XSD
            ''' schema followed by one diffgram element, with two fixed attributes that name the
            ''' DataSet namespace and this table type. As a side effect it adds the DataSet's schema
            ''' to xs unless a matching schema is already registered under the same target
            ''' namespace.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies both the namespace value and the schema
                ' that is compared and registered below.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline XSD part be absent
                ' or repeated any number of times.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element is required after the optional schema content.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Contains checks only the target namespace, and a schema already in that
                ' namespace may have different content, so the candidates are compared byte by
                ' byte before the DataSet schema is skipped.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written to s1 once and reused against every
                        ' candidate in the loop.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops bytes left over from a longer
                            ' earlier candidate from skewing the length test and the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates whose serialized length differs are skipped without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together one byte per pass. The loop stops
                                ' at the first pair of differing bytes or when s1 runs out.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the candidate counts as a
                                ' match and the type is returned without adding dsSchema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return above, so both memory
                        ' streams are closed on every exit path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is not yet in xs or no candidate matched. dsSchema is
                ' then registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionMstHstSelectActiveFundListDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectActiveFundListRow)
            
            ''' <summary>
            ''' Cached column reference. InitClass sets it when the table is built and InitVars sets
            ''' it after a clone or deserialization, and the Column properties below return it.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnUTFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass, so the columns and their constraints are
            ''' set up as one initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionMstHstSelectActiveFundList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies naming and capacity settings from an existing table. CaseSensitive, Locale
            ''' and Namespace are copied only when they differ from the owning DataSet's values, so
            ''' values that match keep following the DataSet. Locales are compared by their ToString
            ''' names. The table must belong to a DataSet, because its DataSet properties are read.
            ''' No columns are created here, so the column fields stay Nothing until InitVars runs.
            ''' </summary>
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
            
            ''' <summary>
            ''' The base constructor restores the columns from the serialized data, and InitVars
            ''' then looks them up by name so the cached fields point at the restored columns.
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
            Public ReadOnly Property UTFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUTFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this property from designer property grids. The value is the
            ''' live Rows.Count, including rows marked Deleted that have not been accepted.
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
            ''' An index outside 0 to Count-1 makes Rows(index) throw. The cast is valid because
            ''' every row comes from NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectActiveFundListRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectActiveFundListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of DataTable's RowChanging, RowChanged, RowDeleting and
            ''' RowDeleted. The OnRow* overrides below raise them with the row already cast.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectActiveFundListRowChanging As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectActiveFundListRowChanged As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectActiveFundListRowDeleting As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectActiveFundListRowDeleted As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow or
            ''' NewpLorvoVexPositionMstHstSelectActiveFundListRow and must not already belong to a
            ''' table, or Rows.Add throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectActiveFundListRow(ByVal row As pLorvoVexPositionMstHstSelectActiveFundListRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The values go into ItemArray in column order (qFundCode, then UTFlag), which matches
            ''' the order InitClass adds the columns. A code longer than 15 characters, or a missing
            ''' code, is rejected by the constraints InitClass places on qFundCode. The new row is
            ''' added immediately and returned for further use.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionMstHstSelectActiveFundListRow(ByVal qFundCode As String, ByVal UTFlag As Short) As pLorvoVexPositionMstHstSelectActiveFundListRow
                Dim rowpLorvoVexPositionMstHstSelectActiveFundListRow As pLorvoVexPositionMstHstSelectActiveFundListRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectActiveFundListRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, UTFlag}
                rowpLorvoVexPositionMstHstSelectActiveFundListRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexPositionMstHstSelectActiveFundListRow)
                Return rowpLorvoVexPositionMstHstSelectActiveFundListRow
            End Function
            
            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance, and InitVars then re-binds
            ''' the cached fields to the clone's own Columns by name. Without it the clone's column
            ''' properties would not refer to the clone's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pLorvoVexPositionMstHstSelectActiveFundListDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectActiveFundListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base Clone and Copy call this to get a table of the typed class instead of a
            ''' plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pLorvoVexPositionMstHstSelectActiveFundListDataTable()
            End Function
            
            ''' <summary>
            ''' Looks the columns up by name only. If a column with that name is missing, the
            ''' matching field becomes Nothing and the Column properties return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnUTFlag = MyBase.Columns("UTFlag")
            End Sub
            
            ''' <summary>
            ''' The order of the Columns.Add calls sets the column order that the ItemArray-based
            ''' Add overload depends on. Both columns map as XML elements.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFlag)
                ' qFundCode may not be null and holds at most 15 characters. UTFlag has no
                ' constraints, so it can hold DBNull.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
            End Sub
            
            ''' <summary>
            ''' The returned row is detached. It only becomes part of the table after it is passed
            ''' to AddpLorvoVexPositionMstHstSelectActiveFundListRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectActiveFundListRow() As pLorvoVexPositionMstHstSelectActiveFundListRow
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectActiveFundListRow)
            End Function
            
            ''' <summary>
            ''' Every row this table creates is the typed row class because of this override, which
            ''' keeps the casts in Item and the event overrides valid.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pLorvoVexPositionMstHstSelectActiveFundListRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexPositionMstHstSelectActiveFundListRow)
            End Function
            
            ''' <summary>
            ''' The base handlers run first, then the typed event is raised only if it has
            ''' subscribers, as in the first table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectActiveFundListRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectActiveFundListRowChanged(Me, New pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectActiveFundListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' A handler that throws from the typed Changing event stops the pending change from
            ''' being applied, because the event fires before the change is committed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectActiveFundListRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectActiveFundListRowChanging(Me, New pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectActiveFundListRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectActiveFundListRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectActiveFundListRowDeleted(Me, New pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectActiveFundListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the row moves to the Deleted state, so handlers can still read its
            ''' current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectActiveFundListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectActiveFundListRowDeleting(Me, New pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectActiveFundListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Detaches the row at once instead of marking it Deleted, so a data adapter update
            ''' will not send a delete for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionMstHstSelectActiveFundListRow(ByVal row As pLorvoVexPositionMstHstSelectActiveFundListRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
