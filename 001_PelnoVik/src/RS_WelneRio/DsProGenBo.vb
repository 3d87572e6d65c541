' Defines two strongly typed DataTable classes nested in the DsProGenBo DataSet, each with a
' matching typed row class that is referenced here. Each table creates its columns once in
' InitClass and then keeps private field references to them. InitVars rebinds those fields by
' column name whenever a copy or a deserialized instance is built. Rows are built through
' NewRowFromBuilder, so the casts to the typed row classes in Add, Find, the indexer and the
' change events succeed. The pGetTotFVByFundByDate table uses HistoryDate as its primary key,
' which is what makes FindByHistoryDate work. The LorvoVexDailyTrialBalanceMstTBCheck table has no
' key at all. GetTypedTableSchema supplies the XML schema for the first table and registers the
' DataSet's schema in the caller's set.
Option Strict Off
Option Explicit On

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pGetTotFVByFundByDateDataTable
            Inherits Global.System.Data.TypedTableBase(Of pGetTotFVByFundByDateRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpGetTotFVByFundByDateRow(ByVal HistoryDate As Date, ByVal qFundCode As String, ByVal TotFaceValue As Decimal, ByVal TotCostFC As Decimal) As pGetTotFVByFundByDateRow
                ' NewRow goes through NewRowFromBuilder, which yields a detached
                ' pGetTotFVByFundByDateRow, so this cast cannot fail for rows made by this table.
                Dim rowpGetTotFVByFundByDateRow As pGetTotFVByFundByDateRow = CType(Me.NewRow,pGetTotFVByFundByDateRow)
                ' The array order must match the column order set up in InitClass: HistoryDate,
                ' qFundCode, TotFaceValue, TotCostFC. Swapping two arguments would put values into
                ' the wrong columns or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qFundCode, TotFaceValue, TotCostFC}
                rowpGetTotFVByFundByDateRow.ItemArray = columnValuesArray
                ' Constraints are checked when the row is added, not when the values are set. A
                ' second row with a HistoryDate already in the table raises a ConstraintException
                ' here. A Nothing qFundCode leaves the column null, which AllowDBNull rejects at
                ' this point.
                Me.Rows.Add(rowpGetTotFVByFundByDateRow)
                Return rowpGetTotFVByFundByDateRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByHistoryDate(ByVal HistoryDate As Date) As pGetTotFVByFundByDateRow
                ' Rows.Find works only because Constraint1 makes HistoryDate the primary key. It
                ' returns Nothing when no row has that date, so callers must test the result
                ' before using it.
                Return CType(Me.Rows.Find(New Object() {HistoryDate}),pGetTotFVByFundByDateRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into an instance obtained from CreateInstance.
                ' The new table's column fields are still unset at that point, or they would point
                ' at the source table's columns.
                Dim cln As pGetTotFVByFundByDateDataTable = CType(MyBase.Clone,pGetTotFVByFundByDateDataTable)
                ' Rebinding by name makes the typed column properties refer to the clone's own
                ' columns. Without this step they would stay unset.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs an empty table of the same type, for
                ' example during Clone. It must return this exact subclass for the cast in Clone
                ' to hold.
                Return New pGetTotFVByFundByDateDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is looked up by its column name. If a table arrives without one of
                ' these columns, the matching field is left as Nothing rather than raising an
                ' error.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnTotFaceValue = MyBase.Columns("TotFaceValue")
                Me.columnTotCostFC = MyBase.Columns("TotCostFC")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, and that order fixes the positions used by
                ' ItemArray in AddpGetTotFVByFundByDateRow.
                Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnTotFaceValue = New Global.System.Data.DataColumn("TotFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotFaceValue)
                Me.columnTotCostFC = New Global.System.Data.DataColumn("TotCostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotCostFC)
                ' The final True makes this unique constraint the table's primary key on
                ' HistoryDate. FindByHistoryDate depends on that key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHistoryDate}, true))
                Me.columnHistoryDate.AllowDBNull = false
                ' This repeats the uniqueness rule already carried by Constraint1. Both describe
                ' the same key on HistoryDate, so removing one alone does not lift the rule.
                Me.columnHistoryDate.Unique = true
                Me.columnqFundCode.AllowDBNull = false
                ' A qFundCode value longer than 15 characters is rejected when it is set. For
                ' example, a 16-character code fails while a 15-character code is accepted.
                Me.columnqFundCode.MaxLength = 15
                ' TotFaceValue and TotCostFC are flagged read-only on the column. Callers should
                ' read these two values from rows rather than edit them.
                Me.columnTotFaceValue.ReadOnly = true
                Me.columnTotCostFC.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpGetTotFVByFundByDateRow() As pGetTotFVByFundByDateRow
                ' The row is returned detached. It only joins the table once it is passed to
                ' Rows.Add, and the key and null checks run only at that point.
                Return CType(Me.NewRow,pGetTotFVByFundByDateRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' This is the single factory for rows of this table. Every typed cast elsewhere in
                ' the class relies on it returning pGetTotFVByFundByDateRow.
                Return New pGetTotFVByFundByDateRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base class uses this type when it creates row arrays, so it must agree with
                ' the type built in NewRowFromBuilder.
                Return GetType(pGetTotFVByFundByDateRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event fires after the base handlers, and it carries the same action
                ' the base event reported. Subscribers therefore see the row after the change has
                ' been applied.
                RaiseEvent pGetTotFVByFundByDateRowChanged(Me, New pGetTotFVByFundByDateRowChangeEvent(CType(e.Row,pGetTotFVByFundByDateRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' The Changing event is raised before the change is committed. A subscriber that
                ' throws here stops the change from going through.
                RaiseEvent pGetTotFVByFundByDateRowChanging(Me, New pGetTotFVByFundByDateRowChangeEvent(CType(e.Row,pGetTotFVByFundByDateRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' By the time Deleted fires, the row is in the Deleted state, so reading its
                ' current column values from a handler fails.
                RaiseEvent pGetTotFVByFundByDateRowDeleted(Me, New pGetTotFVByFundByDateRowChangeEvent(CType(e.Row,pGetTotFVByFundByDateRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Deleting handlers run while the row still holds its values, so this is the last
                ' point at which they can be read normally.
                RaiseEvent pGetTotFVByFundByDateRowDeleting(Me, New pGetTotFVByFundByDateRowChangeEvent(CType(e.Row,pGetTotFVByFundByDateRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepGetTotFVByFundByDateRow(ByVal row As pGetTotFVByFundByDateRow)
                ' Rows.Remove takes the row out of the collection outright instead of marking it
                ' deleted. No deletion is kept for a later update pass.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The schema returned to the XML serializer is a complex type. It has an open
                ' sequence of elements plus two fixed attributes that name the DataSet namespace
                ' and this table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is created only to read its namespace and its serializable
                ' schema. It holds no data.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts any number of XML Schema elements, from zero up to an
                ' unlimited count, with lax validation.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how the XmlSchema object model expresses an unbounded
                ' maximum occurrence.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which is the format DataSet uses for its data and row states.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the attribute to the DataSet's own namespace ties the serialized table to
                ' this DataSet type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pGetTotFVByFundByDateDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is added to the caller's set below unless an identical one is
                ' already present. Adding it twice for the same target namespace would give the
                ' set duplicate definitions.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' This applies only when the set already holds some schema for this target
                ' namespace. Otherwise the byte comparison is skipped and the schema is added
                ' directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written to s1 once. Every schema already in the
                        ' set under the same namespace is then written to s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused across iterations, so it is truncated first to keep
                            ' bytes from a longer earlier schema from being left behind.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte lengths cannot match, so the byte-by-byte
                            ' scan runs only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each ReadByte advances both streams together, and the loop stops
                                ' at the first differing byte or at the end of s1. For example,
                                ' with two 500-byte schemas that differ at byte 10, the loop ends
                                ' with s1 at position 11, which is short of 500.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The schema is
                                ' then already in the set, so the type is returned without adding
                                ' it again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every path, including
                        ' the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no identical schema was found, or when the namespace was
                ' absent from the set. Both cases register the DataSet schema before returning.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexDailyTrialBalanceMstTBCheckDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexDailyTrialBalanceMstTBCheckRow)
            
            ''' <summary>
            ''' These fields cache the table's own DataColumn objects. They are set in InitClass for
            ''' new tables and by InitVars for clones and deserialized copies.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnTBAmt As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexDailyTrialBalanceMstTBCheck"
                ' BeginInit and EndInit bracket the column setup so the table treats the column
                ' definitions as a single initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' Only table-level settings are copied from the given table. Its columns and rows
                ' are not copied.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are taken over only when they differ from
                ' the owning DataSet. When they match, this table keeps following the DataSet's
                ' values.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string names, so two distinct culture objects
                ' for the same culture count as equal.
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
                ' The base constructor rebuilds the columns from the serialized data. InitVars
                ' then points the cached fields at them, since InitClass is not run on this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' The value is Nothing if the table was built without a qFundCode column,
                    ' because InitVars assigns whatever the name lookup returns.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTBAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This counts all rows in the collection, including rows marked Deleted but
                    ' not yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As LorvoVexDailyTrialBalanceMstTBCheckRow
                Get
                    ' The index is passed straight to the rows collection, so an index that is out
                    ' of range raises an exception instead of returning Nothing.
                    Return CType(Me.Rows(index),LorvoVexDailyTrialBalanceMstTBCheckRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the base row events. They are raised from the OnRow
            ''' overrides, and each handler receives the row already cast to
            ''' LorvoVexDailyTrialBalanceMstTBCheckRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDailyTrialBalanceMstTBCheckRowChanging As LorvoVexDailyTrialBalanceMstTBCheckRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDailyTrialBalanceMstTBCheckRowChanged As LorvoVexDailyTrialBalanceMstTBCheckRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDailyTrialBalanceMstTBCheckRowDeleting As LorvoVexDailyTrialBalanceMstTBCheckRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDailyTrialBalanceMstTBCheckRowDeleted As LorvoVexDailyTrialBalanceMstTBCheckRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexDailyTrialBalanceMstTBCheckRow(ByVal row As LorvoVexDailyTrialBalanceMstTBCheckRow)
                ' The row must come from NewLorvoVexDailyTrialBalanceMstTBCheckRow on this table.
                ' A row that already belongs to any table is refused.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexDailyTrialBalanceMstTBCheckRow(ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal TBAmt As Decimal) As LorvoVexDailyTrialBalanceMstTBCheckRow
                Dim rowLorvoVexDailyTrialBalanceMstTBCheckRow As LorvoVexDailyTrialBalanceMstTBCheckRow = CType(Me.NewRow,LorvoVexDailyTrialBalanceMstTBCheckRow)
                ' Positions follow InitClass: qFundCode, qCurrencyCode, TBAmt. This table has no
                ' key, so adding the same fund and currency twice produces two separate rows.
                Dim columnValuesArray() As Object = New Object() {qFundCode, qCurrencyCode, TBAmt}
                rowLorvoVexDailyTrialBalanceMstTBCheckRow.ItemArray = columnValuesArray
                ' Null and length rules are checked on add. For example, a qCurrencyCode of four
                ' characters is rejected, and so is a Nothing fund code.
                Me.Rows.Add(rowLorvoVexDailyTrialBalanceMstTBCheckRow)
                Return rowLorvoVexDailyTrialBalanceMstTBCheckRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' As with the other table, the base clone leaves the cached column fields unset,
                ' so they are rebound by name before the clone is returned.
                Dim cln As LorvoVexDailyTrialBalanceMstTBCheckDataTable = CType(MyBase.Clone,LorvoVexDailyTrialBalanceMstTBCheckDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New LorvoVexDailyTrialBalanceMstTBCheckDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, so a renamed column here leaves its field and
                ' property returning Nothing.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnTBAmt = MyBase.Columns("TBAmt")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added sets the ItemArray positions used by
                ' AddLorvoVexDailyTrialBalanceMstTBCheckRow.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnTBAmt = New Global.System.Data.DataColumn("TBAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBAmt)
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                ' qCurrencyCode accepts at most three characters and cannot be null.
                Me.columnqCurrencyCode.MaxLength = 3
                ' TBAmt is flagged read-only on the column and carries no null or length rule.
                Me.columnTBAmt.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexDailyTrialBalanceMstTBCheckRow() As LorvoVexDailyTrialBalanceMstTBCheckRow
                ' The new row is detached and has no effect on the table until it is added.
                Return CType(Me.NewRow,LorvoVexDailyTrialBalanceMstTBCheckRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Because every row is created here, the casts in the indexer and in the typed
                ' change events always succeed for rows of this table.
                Return New LorvoVexDailyTrialBalanceMstTBCheckRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' This must name the same class that NewRowFromBuilder instantiates.
                Return GetType(LorvoVexDailyTrialBalanceMstTBCheckRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Base handlers run before the typed event. The cast holds because
                ' NewRowFromBuilder creates only LorvoVexDailyTrialBalanceMstTBCheckRow instances.
                RaiseEvent LorvoVexDailyTrialBalanceMstTBCheckRowChanged(Me, New LorvoVexDailyTrialBalanceMstTBCheckRowChangeEvent(CType(e.Row,LorvoVexDailyTrialBalanceMstTBCheckRow), e.Action))
            End Sub
            
        End Class
        
    End Class
    
End Namespace
