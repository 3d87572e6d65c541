' Defines typed DataTable classes nested in the DsProGenBo DataSet: one with eleven columns
' (string codes, three dates and a decimal amount), and a second table named sp_EodExchangeCheck.
' Each table keeps one field per DataColumn. InitClass creates those columns when the table is
' built, and InitVars looks them up again by name after deserialization or cloning, so the typed
' column properties see the table's own columns. Row changes flow through the base DataTable
' handlers first and are then re-raised as typed events carrying a typed row. GetTypedTableSchema
' supplies the XML schema type for serialization and registers the DataSet schema in the caller's
' schema set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization


Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionSettMasterDetailSelectDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionSettMasterDetailSelectRow)
            
            ''' <summary>
            ''' Deserialization constructor. The base constructor rebuilds the columns and rows from
            ''' the serialized data, but the column fields of this class are still unset at that
            ''' point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                ' Binds the column fields to the columns the base constructor just restored.
                ' Without this step every typed column property would return Nothing after
                ' deserialization.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the field set by InitClass or InitVars, so it gives the
            ''' column that belongs to this table instance. It returns Nothing if neither of those
            ''' has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSettleIDColumn() As DataColumn
                Get
                    Return Me.columnqSettleID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            ''' <summary>
            ''' SettleAmt is the only Decimal column. InitClass makes it non-nullable, so a row must
            ''' carry an amount before it is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleAmtColumn() As DataColumn
                Get
                    Return Me.columnSettleAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleBankAccColumn() As DataColumn
                Get
                    Return Me.columnSettleBankAcc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            ''' <summary>
            ''' Reads the live row collection count. That count also includes rows marked Deleted
            ''' that have not yet been accepted. Browsable(false) hides it from designer property
            ''' grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionSettMasterDetailSelectRow
                Get
                    ' The cast holds because NewRowFromBuilder makes every row of this table a
                    ' typed row. An index outside 0 to Count-1 throws from the Rows collection.
                    Return CType(Me.Rows(index),pLorvoVexPositionSettMasterDetailSelectRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow overrides below, always after the
            ''' matching base DataTable handlers have run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionSettMasterDetailSelectRowChanging As pLorvoVexPositionSettMasterDetailSelectRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionSettMasterDetailSelectRowChanged As pLorvoVexPositionSettMasterDetailSelectRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionSettMasterDetailSelectRowDeleting As pLorvoVexPositionSettMasterDetailSelectRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionSettMasterDetailSelectRowDeleted As pLorvoVexPositionSettMasterDetailSelectRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionSettMasterDetailSelectRow(ByVal row As pLorvoVexPositionSettMasterDetailSelectRow)
                ' The row should come from NewpLorvoVexPositionSettMasterDetailSelectRow on this
                ' table. A row that already belongs to another table is rejected by the Rows
                ' collection.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionSettMasterDetailSelectRow(ByVal qSettleID As String, ByVal qEventTrxID As String, ByVal SettleDate As Date, ByVal SettleAmt As Decimal, ByVal qFundCode As String, ByVal SettleBankAcc As String, ByVal qCPCode As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal qTrnCode As String, ByVal AccDate As Date) As pLorvoVexPositionSettMasterDetailSelectRow
                Dim rowpLorvoVexPositionSettMasterDetailSelectRow As pLorvoVexPositionSettMasterDetailSelectRow = CType(Me.NewRow,pLorvoVexPositionSettMasterDetailSelectRow)
                ' The array order must match the column order in InitClass, because ItemArray
                ' assigns by position. Here SettleDate is element 2 and lands in the third column,
                ' and AccDate is element 10 and lands in the eleventh.
                Dim columnValuesArray() As Object = New Object() {qSettleID, qEventTrxID, SettleDate, SettleAmt, qFundCode, SettleBankAcc, qCPCode, KeyInBy, KeyInDate, qTrnCode, AccDate}
                ' Column MaxLength is enforced as values are assigned. For example, a
                ' three-character qTrnCode exceeds its limit of 2 and throws here, before anything
                ' is added.
                rowpLorvoVexPositionSettMasterDetailSelectRow.ItemArray = columnValuesArray
                ' Adding the row applies the AllowDBNull rules, so a missing value in any of the
                ' eleven non-nullable columns fails here.
                Me.Rows.Add(rowpLorvoVexPositionSettMasterDetailSelectRow)
                Return rowpLorvoVexPositionSettMasterDetailSelectRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' Base Clone builds the new table through CreateInstance and copies the schema, so
                ' the result can be cast to this type.
                Dim cln As pLorvoVexPositionSettMasterDetailSelectDataTable = CType(MyBase.Clone,pLorvoVexPositionSettMasterDetailSelectDataTable)
                ' Rebinds the clone's column fields to the clone's own columns. Otherwise they
                ' would stay unset, and the clone's column properties would not return its
                ' columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returns an empty instance of this exact type, so that copies made by the base
                ' DataTable keep the typed class.
                Return New pLorvoVexPositionSettMasterDetailSelectDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by its name. If a column with that name is absent, the
                ' field becomes Nothing, because the name indexer returns Nothing rather than
                ' throwing.
                Me.columnqSettleID = MyBase.Columns("qSettleID")
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnSettleDate = MyBase.Columns("SettleDate")
                Me.columnSettleAmt = MyBase.Columns("SettleAmt")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnSettleBankAcc = MyBase.Columns("SettleBankAcc")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnAccDate = MyBase.Columns("AccDate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes their ordinal positions, which
                ' AddpLorvoVexPositionSettMasterDetailSelectRow relies on when it fills ItemArray.
                Me.columnqSettleID = New DataColumn("qSettleID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSettleID)
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnSettleAmt = New DataColumn("SettleAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleAmt)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnSettleBankAcc = New DataColumn("SettleBankAcc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleBankAcc)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                ' Every column of this table is made non-nullable. Only the string columns also
                ' get a MaxLength; the Date and Decimal columns have no length limit.
                Me.columnqSettleID.AllowDBNull = false
                ' qSettleID and qEventTrxID both accept up to 19 characters.
                Me.columnqSettleID.MaxLength = 19
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnSettleDate.AllowDBNull = false
                Me.columnSettleAmt.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnSettleBankAcc.AllowDBNull = false
                Me.columnSettleBankAcc.MaxLength = 20
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnqTrnCode.AllowDBNull = false
                ' qTrnCode is the shortest column and allows at most 2 characters.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnAccDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionSettMasterDetailSelectRow() As pLorvoVexPositionSettMasterDetailSelectRow
                ' The new row is detached and has no values yet. It joins the table only when it
                ' is passed to AddpLorvoVexPositionSettMasterDetailSelectRow or Rows.Add.
                Return CType(Me.NewRow,pLorvoVexPositionSettMasterDetailSelectRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row the table creates goes through this method, which is why the typed
                ' casts elsewhere in the class succeed.
                Return New pLorvoVexPositionSettMasterDetailSelectRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base DataTable which row type this table produces.
                Return GetType(pLorvoVexPositionSettMasterDetailSelectRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged subscribers are notified before
                ' the typed event fires.
                MyBase.OnRowChanged(e)
                ' The implicit backing field of the event is Nothing when no handler is attached.
                ' In that case no typed event object is created.
                If (Not (Me.pLorvoVexPositionSettMasterDetailSelectRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionSettMasterDetailSelectRowChanged(Me, New pLorvoVexPositionSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The Changing event fires before the change is committed, so a handler that
                ' throws here stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionSettMasterDetailSelectRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionSettMasterDetailSelectRowChanging(Me, New pLorvoVexPositionSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Deleted fires after the row has been marked deleted, while e.Row still refers to
                ' that row.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionSettMasterDetailSelectRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionSettMasterDetailSelectRowDeleted(Me, New pLorvoVexPositionSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires before the row is marked deleted, which gives handlers a chance
                ' to throw and block the deletion.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionSettMasterDetailSelectRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionSettMasterDetailSelectRowDeleting(Me, New pLorvoVexPositionSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionSettMasterDetailSelectRow(ByVal row As pLorvoVexPositionSettMasterDetailSelectRow)
                ' Remove drops the row from the table at once instead of marking it Deleted, so no
                ' pending delete is left for a later update to process.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                ' Builds a complex type whose content is a sequence of two wildcard elements, plus
                ' two fixed attributes that identify the DataSet namespace and this table type.
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                ' The first wildcard accepts elements from the XML Schema namespace, so an inline
                ' schema can come before the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' In the schema object model, Decimal.MaxValue stands for an unbounded maximum, so
                ' this wildcard may appear zero or more times.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                ' The second wildcard takes the diffgram namespace. With MinOccurs 1 and the
                ' default MaxOccurs of 1, exactly one such element is required.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The namespace attribute is fixed to whatever namespace a new DsProGenBo reports.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionSettMasterDetailSelectDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The serializable DataSet schema is what gets registered in xs, either here or
                ' after the duplicate check below.
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' The caller's set is searched only under the DataSet schema's target namespace.
                ' If that namespace is absent, the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim existingSchema As Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once to s1, and each existing schema in
                        ' the namespace is then compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            existingSchema = CType(schemas.Current,Schema.XmlSchema)
                            ' s2 is truncated and reused for each candidate schema instead of
                            ' allocating a new stream per candidate.
                            s2.SetLength(0)
                            existingSchema.Write(s2)
                            ' Streams of different lengths are skipped without a byte scan.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or at the
                                ' first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the scan reaches the end of s1, the schema is treated as
                                ' already present. The type is returned without adding the schema
                                ' a second time.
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
                ' Reached when the namespace is new or no matching schema was found, so the
                ' DataSet schema joins the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_EodExchangeCheckDataTable
            Inherits TypedTableBase(Of sp_EodExchangeCheckRow)
            
            ''' <summary>
            ''' Public constructor for a fresh, empty table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' Sets the table name before the columns are built.
                Me.TableName = "sp_EodExchangeCheck"
                ' BeginInit and EndInit mark the table as initializing while InitClass runs.
                ' EndInit then completes any setup that was deferred during that time.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table. Columns and rows are not copied
            ''' by this constructor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' This and the checks below read table.DataSet, so the source table must belong to
                ' a DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form. The locale is copied only when the
                ' table's locale differs from its DataSet's, so a locale inherited from the
                ' DataSet stays inherited.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The namespace is copied only when the table overrides its DataSet's namespace.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, whatever the DataSet's
                ' settings.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. As in the first table, the base constructor restores
            ''' the columns, and InitVars then binds the column fields to them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the FundCurrency column field. It is Nothing until initialization or
            ''' InitVars has assigned it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
