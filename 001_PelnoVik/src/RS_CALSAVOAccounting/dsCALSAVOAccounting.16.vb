' Two typed DataTable classes nested inside the dsCALSAVOAccounting DataSet. The first holds one
' row per fund and month-end date, keyed on qFundCode plus EOMDate, with three payment dates per
' row. It adds, finds and removes rows, turns the base row notifications into typed events, and
' publishes an XML schema for serialization. The second, for spCreateWrapFeePmtJournal, can be
' built fresh, copied from another table's settings, or rebuilt from serialized data. In both
' tables the typed column fields are filled either by InitClass, which creates the columns, or by
' InitVars, which looks them up again by name, so the column names used in both places must stay
' the same.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOAccounting
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexFeeAccrualEOMTmpPmtDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexFeeAccrualEOMTmpPmtRow)
            
            ''' <summary>
            ''' Typed row events, each raised by the matching OnRow override further down after the
            ''' base class has handled the notification.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualEOMTmpPmtRowChanged As LorvoVexFeeAccrualEOMTmpPmtRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualEOMTmpPmtRowDeleting As LorvoVexFeeAccrualEOMTmpPmtRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualEOMTmpPmtRowDeleted As LorvoVexFeeAccrualEOMTmpPmtRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that already exists. It should come from
            ''' NewLorvoVexFeeAccrualEOMTmpPmtRow on this table. Rows.Add applies the table's
            ''' constraints, so a null qFundCode or a duplicate qFundCode/EOMDate pair is refused.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexFeeAccrualEOMTmpPmtRow(ByVal row As LorvoVexFeeAccrualEOMTmpPmtRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Fills a new row positionally through ItemArray, so the argument order here must
            ''' match the column order created in InitClass. For example, adding ("F1", EOM 31 Jan)
            ''' and then ("F1", EOM 31 Jan) again fails on the second call because of the unique
            ''' key; ("F1", EOM 28 Feb) is accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexFeeAccrualEOMTmpPmtRow(ByVal qFundCode As String, ByVal EOMDate As Date, ByVal MngFeePayDate As Date, ByVal TrusteeFeePayDate As Date, ByVal PerfFeePayDate As Date) As LorvoVexFeeAccrualEOMTmpPmtRow
                Dim rowLorvoVexFeeAccrualEOMTmpPmtRow As LorvoVexFeeAccrualEOMTmpPmtRow = CType(Me.NewRow,LorvoVexFeeAccrualEOMTmpPmtRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, EOMDate, MngFeePayDate, TrusteeFeePayDate, PerfFeePayDate}
                rowLorvoVexFeeAccrualEOMTmpPmtRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowLorvoVexFeeAccrualEOMTmpPmtRow)
                Return rowLorvoVexFeeAccrualEOMTmpPmtRow
            End Function
            
            ''' <summary>
            ''' Uses Rows.Find on the primary key, passing the key values in the same order as the
            ''' key columns (qFundCode, then EOMDate). Returns Nothing when no row matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeEOMDate(ByVal qFundCode As String, ByVal EOMDate As Date) As LorvoVexFeeAccrualEOMTmpPmtRow
                Return CType(Me.Rows.Find(New Object() {qFundCode, EOMDate}),LorvoVexFeeAccrualEOMTmpPmtRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure but not the rows. InitVars then points the typed
            ''' column fields at the clone's own DataColumn objects, so the clone's accessors do not
            ''' read the original table's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As LorvoVexFeeAccrualEOMTmpPmtDataTable = CType(MyBase.Clone,LorvoVexFeeAccrualEOMTmpPmtDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations such as Clone create an instance of this typed table instead of
            ''' a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New LorvoVexFeeAccrualEOMTmpPmtDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by the name given in InitClass. A name that differs there
            ''' leaves the field as Nothing, because the name indexer of the Columns collection
            ''' returns Nothing for an unknown column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnEOMDate = MyBase.Columns("EOMDate")
                Me.columnMngFeePayDate = MyBase.Columns("MngFeePayDate")
                Me.columnTrusteeFeePayDate = MyBase.Columns("TrusteeFeePayDate")
                Me.columnPerfFeePayDate = MyBase.Columns("PerfFeePayDate")
            End Sub
            
            ''' <summary>
            ''' Creates the columns in the fixed order that the ItemArray-based Add overload depends
            ''' on, then sets the key and null rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnEOMDate = New Global.System.Data.DataColumn("EOMDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEOMDate)
                Me.columnMngFeePayDate = New Global.System.Data.DataColumn("MngFeePayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFeePayDate)
                Me.columnTrusteeFeePayDate = New Global.System.Data.DataColumn("TrusteeFeePayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFeePayDate)
                Me.columnPerfFeePayDate = New Global.System.Data.DataColumn("PerfFeePayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeePayDate)
                ' The last argument marks this unique constraint as the primary key. That sets the
                ' table's PrimaryKey to {qFundCode, EOMDate}, which FindByqFundCodeEOMDate relies
                ' on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnEOMDate}, true))
                Me.columnqFundCode.AllowDBNull = false
                ' Values in qFundCode longer than 15 characters are rejected when assigned.
                Me.columnqFundCode.MaxLength = 15
                Me.columnEOMDate.AllowDBNull = false
                Me.columnMngFeePayDate.AllowDBNull = false
                Me.columnTrusteeFeePayDate.AllowDBNull = false
                Me.columnPerfFeePayDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that already has this table's schema. It is not part of Rows
            ''' until one of the Add methods is called.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexFeeAccrualEOMTmpPmtRow() As LorvoVexFeeAccrualEOMTmpPmtRow
                Return CType(Me.NewRow,LorvoVexFeeAccrualEOMTmpPmtRow)
            End Function
            
            ''' <summary>
            ''' Makes NewRow produce LorvoVexFeeAccrualEOMTmpPmtRow instances, so the CType casts
            ''' elsewhere in this class succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New LorvoVexFeeAccrualEOMTmpPmtRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexFeeAccrualEOMTmpPmtRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first so the standard RowChanged handlers run, then passes the same
            ''' row, cast to the typed row, and the same action to typed subscribers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent LorvoVexFeeAccrualEOMTmpPmtRowChanged(Me, New LorvoVexFeeAccrualEOMTmpPmtRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMTmpPmtRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed. The base call comes first, and then the typed
            ''' Changing event fires.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent LorvoVexFeeAccrualEOMTmpPmtRowChanging(Me, New LorvoVexFeeAccrualEOMTmpPmtRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMTmpPmtRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised after a row has been deleted. The typed event carries the deleted row and the
            ''' Delete action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent LorvoVexFeeAccrualEOMTmpPmtRowDeleted(Me, New LorvoVexFeeAccrualEOMTmpPmtRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMTmpPmtRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a deletion takes effect, so typed handlers still see the row before it
            ''' is deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent LorvoVexFeeAccrualEOMTmpPmtRowDeleting(Me, New LorvoVexFeeAccrualEOMTmpPmtRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMTmpPmtRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of marking it
            ''' Deleted, so no pending delete remains for a later update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexFeeAccrualEOMTmpPmtRow(ByVal row As LorvoVexFeeAccrualEOMTmpPmtRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table. It builds a sequence of any number of
            ''' XML Schema elements followed by one required diffgram element, and adds fixed
            ''' namespace and tableTypeName attributes. It then makes sure the DataSet's schema
            ''' appears in xs once.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexFeeAccrualEOMTmpPmtDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Writes the DataSet schema to s1 and each schema already in xs under the same
                ' target namespace to s2. If a schema of equal length also compares equal byte by
                ' byte, the type is returned without adding a second copy.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each candidate schema is written, so bytes from the
                            ' previous candidate cannot affect the length check or the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step for as long as their bytes agree. A
                                ' mismatch partway through leaves s1.Position short of s1.Length,
                                ' so that candidate is skipped and the next schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit from the Try, including the early Return, so both
                        ' memory streams are closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the target namespace or none of them matched.
                ' The DataSet schema is then registered so the returned type can be resolved.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spCreateWrapFeePmtJournalDataTable
            Inherits Global.System.Data.TypedTableBase(Of spCreateWrapFeePmtJournalRow)
            
            ''' <summary>
            ''' Sets the table name, then runs InitClass between BeginInit and EndInit so that
            ''' column and constraint setup is handled as a single initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spCreateWrapFeePmtJournal"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table. CaseSensitive, Locale and Namespace are
            ''' overridden only when they differ from the source DataSet's values; otherwise they
            ''' follow the DataSet. The source table must belong to a DataSet, because table.DataSet
            ''' is read directly. No columns or rows are copied.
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
            ''' The base constructor restores the schema and data from the serialization info.
            ''' InitVars then rebinds the typed column fields to the restored columns, because
            ''' InitClass does not run on this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the field set by InitClass or InitVars, so it stays Nothing until one of
            ''' them has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MinRollDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMinRollDate
                End Get
            End Property
            
            ''' <summary>
            ''' Same as Rows.Count. It is hidden from designer property grids.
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
            ''' Casts the row at the given position to the typed row. An index outside 0 to Count -
            ''' 1 throws from the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As spCreateWrapFeePmtJournalRow
                Get
                    Return CType(Me.Rows(index),spCreateWrapFeePmtJournalRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events for this table, declared in the same way as those of the fee
            ''' accrual table above.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeePmtJournalRowChanging As spCreateWrapFeePmtJournalRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeePmtJournalRowChanged As spCreateWrapFeePmtJournalRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeePmtJournalRowDeleting As spCreateWrapFeePmtJournalRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
