' Defines the typed table classes nested in the DsProGenBo dataset, each holding one Decimal
' column and one String column whose DataColumn objects are kept in private fields. A new table
' gets its name, then InitClass builds its columns between BeginInit and EndInit; after Clone or
' deserialization, InitVars must re-read those fields by column name, because the fields are not
' carried over. Rows are created through NewRow, which the NewRowFromBuilder override turns into
' typed rows. The base class's row change and delete notifications are passed on as typed events.
' The shared GetTypedTableSchema builds the XML schema type for a table and adds the dataset's
' schema to the caller's schema set unless a byte-for-byte matching schema is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pGetMVFCByAssetClassDataTable
            Inherits Global.System.Data.TypedTableBase(Of pGetMVFCByAssetClassRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting before a row is deleted, and only when at least one
            ''' handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetMVFCByAssetClassRowDeleting As pGetMVFCByAssetClassRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row has been marked Deleted, so handlers cannot
            ''' read its current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetMVFCByAssetClassRowDeleted As pGetMVFCByAssetClassRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpGetMVFCByAssetClassRow(ByVal row As pGetMVFCByAssetClassRow)
                ' The row should come from this table's NewRow. DataRowCollection.Add throws if
                ' the row already belongs to this table or to another table.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Column values go in by position, so the order TotMV, qAssetClass must match the
            ''' column order InitClass creates. For example, (1500.25D, "EQ") gives a row with TotMV
            ''' 1500.25 and qAssetClass "EQ".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpGetMVFCByAssetClassRow(ByVal TotMV As Decimal, ByVal qAssetClass As String) As pGetMVFCByAssetClassRow
                Dim rowpGetMVFCByAssetClassRow As pGetMVFCByAssetClassRow = CType(Me.NewRow,pGetMVFCByAssetClassRow)
                Dim columnValuesArray() As Object = New Object() {TotMV, qAssetClass}
                ' ItemArray is set while the row is still detached, which is why the read-only
                ' TotMV column can still take its value here; ReadOnly only blocks changes after
                ' the row has been added.
                rowpGetMVFCByAssetClassRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpGetMVFCByAssetClassRow)
                Return rowpGetMVFCByAssetClassRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the new table through CreateInstance. InitVars then
                ' points the column fields at the columns the clone actually holds, rather than
                ' leaving them unset or referring to another table's columns.
                Dim cln As pGetMVFCByAssetClassDataTable = CType(MyBase.Clone,pGetMVFCByAssetClassDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets base DataTable operations that need an empty table of the same kind, such
                ' as Clone, get this typed class instead of a plain DataTable.
                Return New pGetMVFCByAssetClassDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTotMV = MyBase.Columns("TotMV")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTotMV = New Global.System.Data.DataColumn("TotMV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotMV)
                Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                ' TotMV can be set before a row is added but not changed afterwards. qAssetClass
                ' accepts at most 10 characters and, with AllowDBNull left at its default, may be
                ' null.
                Me.columnTotMV.ReadOnly = true
                Me.columnqAssetClass.MaxLength = 10
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpGetMVFCByAssetClassRow() As pGetMVFCByAssetClassRow
                ' Returns a detached row. The caller fills it and then passes it to the single-row
                ' Add overload.
                Return CType(Me.NewRow,pGetMVFCByAssetClassRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Because of this override, every row that NewRow produces is a
                ' pGetMVFCByAssetClassRow, so the CType casts throughout the class succeed.
                Return New pGetMVFCByAssetClassRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pGetMVFCByAssetClassRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first. The typed event is raised only when its backing
                ' delegate is not Nothing, and it carries the same row, cast to the typed row,
                ' together with the original action.
                MyBase.OnRowChanged(e)
                If (Not (Me.pGetMVFCByAssetClassRowChangedEvent) Is Nothing) Then
                    RaiseEvent pGetMVFCByAssetClassRowChanged(Me, New pGetMVFCByAssetClassRowChangeEvent(CType(e.Row,pGetMVFCByAssetClassRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before a change is committed, so a handler that throws here stops the
                ' change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pGetMVFCByAssetClassRowChangingEvent) Is Nothing) Then
                    RaiseEvent pGetMVFCByAssetClassRowChanging(Me, New pGetMVFCByAssetClassRowChangeEvent(CType(e.Row,pGetMVFCByAssetClassRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By now the row is in the Deleted state. Reading its current values inside a
                ' handler throws DeletedRowInaccessibleException; only the Original version can be
                ' read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pGetMVFCByAssetClassRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pGetMVFCByAssetClassRowDeleted(Me, New pGetMVFCByAssetClassRowChangeEvent(CType(e.Row,pGetMVFCByAssetClassRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the deletion takes place, so a handler that throws here cancels the
                ' delete.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pGetMVFCByAssetClassRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pGetMVFCByAssetClassRowDeleting(Me, New pGetMVFCByAssetClassRowChangeEvent(CType(e.Row,pGetMVFCByAssetClassRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepGetMVFCByAssetClassRow(ByVal row As pGetMVFCByAssetClassRow)
                ' Removes the row from the collection outright rather than only marking it
                ' Deleted, so no pending deletion remains for a later save.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs. Lax
                ' processing validates content only where a matching schema is known.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs makes the diffgram element required
                ' exactly once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pGetMVFCByAssetClassDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If no schema with this target namespace is in the set yet, the comparison is
                ' skipped and the schema is added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1. Each candidate schema with the
                        ' same target namespace is then written to s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 also resets its position to zero, so each candidate is
                            ' written from the start and leaves no bytes over from a longer
                            ' earlier candidate.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test. The loop stops when s1
                                ' is exhausted or a pair of bytes differs; for example, if the
                                ' 100th bytes of two 2048-byte streams differ, both stop at
                                ' position 100.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the candidate counts as the
                                ' same schema. The type is then returned without adding a
                                ' duplicate, and the Finally block still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit from the Try, including the early Return above.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched. In either case the
                ' type built above is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionTrnFundBrokerExpDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnFundBrokerExpRow)
            
            ''' <summary>
            ''' These two fields back the column properties. They are filled by InitClass for a new
            ''' table and by InitVars after Clone or deserialization.
            ''' </summary>
            Private columnCummAmount As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionTrnFundBrokerExp"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset's value, so in the other cases the new table keeps
                ' inheriting them. Locales are compared by their culture name strings.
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
                ' The base constructor restores the columns from the serialized data and InitClass
                ' is not run, so InitVars has to bind the column fields afterwards.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummAmountColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns Nothing if InitVars found no column named CummAmount.
                    Return Me.columnCummAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable False hides this property from designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted that have not yet
                    ' been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnFundBrokerExpRow
                Get
                    ' An index outside 0 to Count - 1 throws from the Rows indexer.
                    Return CType(Me.Rows(index),pLorvoVexPositionTrnFundBrokerExpRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging before a change is committed, and only when handlers are
            ''' attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnFundBrokerExpRowChanging As pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnFundBrokerExpRowChanged As pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnFundBrokerExpRowDeleting As pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row is marked Deleted; its current values can no longer be read at
            ''' that point.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnFundBrokerExpRowDeleted As pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTrnFundBrokerExpRow(ByVal row As pLorvoVexPositionTrnFundBrokerExpRow)
                ' The row must come from this table's NewRow and must not already belong to any
                ' table.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are assigned by position in the order CummAmount, qCPCode. InitClass makes
            ''' qCPCode required and limits it to 20 characters, so a null or longer value is
            ''' rejected by the column rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTrnFundBrokerExpRow(ByVal CummAmount As Decimal, ByVal qCPCode As String) As pLorvoVexPositionTrnFundBrokerExpRow
                Dim rowpLorvoVexPositionTrnFundBrokerExpRow As pLorvoVexPositionTrnFundBrokerExpRow = CType(Me.NewRow,pLorvoVexPositionTrnFundBrokerExpRow)
                Dim columnValuesArray() As Object = New Object() {CummAmount, qCPCode}
                ' Works for the read-only CummAmount column because the row is still detached when
                ' its values are set.
                rowpLorvoVexPositionTrnFundBrokerExpRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexPositionTrnFundBrokerExpRow)
                Return rowpLorvoVexPositionTrnFundBrokerExpRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' InitVars re-binds the column fields to the columns that the clone produced by
                ' MyBase.Clone actually holds.
                Dim cln As pLorvoVexPositionTrnFundBrokerExpDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnFundBrokerExpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs a new empty table of this type, for
                ' example during Clone.
                Return New pLorvoVexPositionTrnFundBrokerExpDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnCummAmount = MyBase.Columns("CummAmount")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnCummAmount = New Global.System.Data.DataColumn("CummAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummAmount)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnCummAmount.ReadOnly = true
                ' qCPCode is the only column in this table that refuses DBNull. CummAmount keeps
                ' the default, which allows null.
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnFundBrokerExpRow() As pLorvoVexPositionTrnFundBrokerExpRow
                ' Returns a detached typed row. It becomes part of the table only once it is
                ' passed to AddpLorvoVexPositionTrnFundBrokerExpRow.
                Return CType(Me.NewRow,pLorvoVexPositionTrnFundBrokerExpRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
