' Holds two strongly typed table classes nested in the DsProGenBo data set. The first table stores
' rows that carry no column values and re-raises the base table's row change and delete
' notifications as typed events. Its shared schema method builds the XML schema type for the table
' and adds the data set's schema to a schema set only when no byte-identical copy is already
' there. The second table exposes its qFundCode and LastTB columns, a row count and a typed
' indexer. Its constructors copy settings from another table or restore the table from serialized
' data.
Option Strict Off
Option Explicit On

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting with the affected row already cast to the typed row class,
            ''' after the base DataTable has raised its own RowDeleting event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeleting As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeleted As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built elsewhere; Rows.Add throws if the row already belongs to a table,
            ''' so rows should come from NewpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub AddpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function AddpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow() As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
                ' NewRow calls NewRowFromBuilder below, so the cast to the typed row class always
                ' succeeds for rows made by this table.
                Dim rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
                ' The array is empty, so assigning it to ItemArray sets no column; the row keeps
                ' the defaults NewRow gave it.
                Dim columnValuesArray() As Object = New Object() {}
                rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow.ItemArray = columnValuesArray
                ' The row is attached before it is returned, so the caller gets a row already
                ' counted in Rows.
                Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
                Return rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema into the instance made by CreateInstance, which
                ' makes this cast valid.
                Dim cln As pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable)
                ' InitVars is called on the copy so any cached column references would point at
                ' the copy's own columns; for this table it has no body.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Base DataTable methods such as Clone call this to get an instance of the typed
                ' table rather than a plain DataTable.
                Return New pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable()
            End Function
            
            ''' <summary>
            ''' Has no body here; Clone calls it after copying, so column fields added to this table
            ''' would need to be bound in it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Empty, so this table defines no columns and every row added to it has an empty
            ''' ItemArray.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow() As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
                ' Creates a detached row; it is not in Rows until passed to
                ' AddpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow or Rows.Add.
                Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' DataTable calls this for every new row, which is why every row in this table is
                ' of the typed row class.
                Return New pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class to use.
                Return GetType(pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call raises the untyped RowChanged event first, so untyped handlers
                ' always run before typed ones.
                MyBase.OnRowChanged(e)
                ' The backing event field is checked so the typed event argument is allocated only
                ' when a handler is attached.
                If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangedEvent) Is Nothing) Then
                    ' The typed argument wraps the same row and action the base table reported,
                    ' for example an Add or Change action.
                    RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChanged(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Runs before the change is applied, so a handler that throws here stops the
                ' change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChanging(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' Same pattern as OnRowChanged: the base RowDeleted fires first, then the typed
                ' event only when it has handlers.
                If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeletingEvent) Is Nothing) Then
                    ' The row passed here is still in its pre-delete state, since this runs before
                    ' the deletion completes.
                    RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexDailyTrialBalanceMstSelectByCashFlagRow(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
                ' Rows.Remove deletes the row outright instead of marking it Deleted, so no change
                ' is kept for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type describes the table for XML serialization; its content
                ' is a sequence of wildcard elements.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh data set instance supplies the namespace and full schema that the
                ' table's schema refers to.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of XML Schema
                ' elements appear, with lax validation.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one diffgram element, the format a DataSet
                ' uses to carry row data and changes.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace and tableTypeName attributes let a reader match the XML to
                ' this data set and table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The data set schema is written to memory streams and compared byte for byte,
                ' because a schema set may hold several schemas with the same target namespace.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When no schema with this target namespace is present, the comparison is skipped
                ' and the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops bytes from a longer earlier
                            ' schema being left in the buffer.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot be identical, so only
                            ' equal-length ones are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the end of s1 or when a pair of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the existing schema
                                ' is kept and the set is not given a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams even when the match path returns
                        ' early from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no existing schema matched, including when schemas with this
                ' namespace exist but differ in content.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass so the columns it sets up belong to a
                ' table that already has its final name.
                Me.TableName = "pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll"
                ' BeginInit and EndInit bracket InitClass so the table's setup is applied as one
                ' initialization.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Each setting is copied only when it differs from the owning data set, so
                ' otherwise this table keeps inheriting the data set's value.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Cultures are compared by name, so a table in fr-FR inside an en-US data set gets
                ' fr-FR, while a matching table keeps inheriting.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since neither is compared
                ' with the data set.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores schema and rows from the serialized data; InitVars
                ' then binds the column fields to the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    ' Returns the column object, not a value; it is used to read or set that
                    ' column in a row or to build expressions over it.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastTBColumn() As System.Data.DataColumn
                Get
                    Return Me.columnLastTB
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in Rows, including rows marked Deleted but not yet removed;
                    ' with three rows and one deleted, Count stays 3 until AcceptChanges runs.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
                Get
                    ' An index outside 0 to Count minus 1 makes Rows(index) throw, and the cast to
                    ' the typed row class assumes the row was made by this table.
                    Return CType(Me.Rows(index),pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of the base RowChanging event, carrying the row already cast to
            ''' the table's row class.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChanging As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChanged As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowDeleting As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowDeleted As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
