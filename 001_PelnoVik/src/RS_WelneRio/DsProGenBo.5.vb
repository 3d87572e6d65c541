' Defines strongly typed DataTables for a DataSet, one class per result shape, each holding a
' decimal amount column and a length-limited string code column. A table builds its columns in
' InitClass, keeps them in private fields, and binds those fields again by name through InitVars
' whenever the columns already exist, which happens after Clone and after deserialization. Rows
' are created through NewRow, which reaches NewRowFromBuilder and yields the matching typed row,
' and are then filled and added by the Add methods. The base row-change notifications are passed
' on as typed events. GetTypedTableSchema describes the table for XML serialization and registers
' the DataSet schema once in the caller's schema set.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization


Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pGetMVFCByAssetClassDataTable
            Inherits Global.System.Data.TypedTableBase(Of pGetMVFCByAssetClassRow)
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetMVFCByAssetClassRowDeleting As pGetMVFCByAssetClassRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetMVFCByAssetClassRowDeleted As pGetMVFCByAssetClassRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that the caller built beforehand, normally with
            ''' NewpGetMVFCByAssetClassRow. Rows.Add rejects a row that already belongs to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpGetMVFCByAssetClassRow(ByVal row As pGetMVFCByAssetClassRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and appends a row in one call; the argument order must match the
            ''' column order set up in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpGetMVFCByAssetClassRow(ByVal TotMV As Decimal, ByVal qAssetClass As String) As pGetMVFCByAssetClassRow
                Dim rowpGetMVFCByAssetClassRow As pGetMVFCByAssetClassRow = CType(Me.NewRow,pGetMVFCByAssetClassRow)
                ' Positions in this array follow the column order, TotMV then qAssetClass. For
                ' example, (12.5D, "EQ") gives TotMV = 12.5 and qAssetClass = "EQ".
                Dim columnValuesArray() As Object = New Object() {TotMV, qAssetClass}
                ' The values are assigned while the row is still detached, before Rows.Add. After
                ' that point the read-only TotMV column refuses changes.
                rowpGetMVFCByAssetClassRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpGetMVFCByAssetClassRow)
                Return rowpGetMVFCByAssetClassRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone creates the new table through CreateInstance and copies the column
                ' schema into it. The clone's column fields stay empty until InitVars binds them.
                Dim cln As pGetMVFCByAssetClassDataTable = CType(MyBase.Clone,pGetMVFCByAssetClassDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the typed class here keeps Clone and other base-class copies typed, so
                ' the CType in Clone succeeds.
                Return New pGetMVFCByAssetClassDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks the columns up by name, so the column names must match those created in
                ' InitClass. A name that is not found leaves the field Nothing.
                Me.columnTotMV = MyBase.Columns("TotMV")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Both columns map as XML elements. Column order here fixes the ItemArray order
                ' that the Add overload relies on.
                Me.columnTotMV = New Global.System.Data.DataColumn("TotMV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotMV)
                Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                ' TotMV cannot be edited once its row is in the table. It is therefore set only
                ' when the row is created or when data is loaded.
                Me.columnTotMV.ReadOnly = true
                ' A qAssetClass value longer than 10 characters is rejected when it is assigned.
                Me.columnqAssetClass.MaxLength = 10
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpGetMVFCByAssetClassRow() As pGetMVFCByAssetClassRow
                ' The row comes out detached and typed. It needs to be filled and then passed to
                ' AddpGetMVFCByAssetClassRow before the table holds it.
                Return CType(Me.NewRow,pGetMVFCByAssetClassRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base class calls this for every NewRow, which is what makes each row in this
                ' table a pGetMVFCByAssetClassRow.
                Return New pGetMVFCByAssetClassRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type to use for arrays and row creation. It must
                ' agree with NewRowFromBuilder.
                Return GetType(pGetMVFCByAssetClassRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so the untyped RowChanged event fires before the
                ' typed one. The typed event fires only when a handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.pGetMVFCByAssetClassRowChangedEvent) Is Nothing) Then
                    ' The cast to pGetMVFCByAssetClassRow holds because NewRowFromBuilder creates
                    ' every row of this table.
                    RaiseEvent pGetMVFCByAssetClassRowChanged(Me, New pGetMVFCByAssetClassRowChangeEvent(CType(e.Row,pGetMVFCByAssetClassRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before a change is committed, so a typed handler that throws here stops
                ' the change, as it would with the base RowChanging event.
                MyBase.OnRowChanging(e)
                If (Not (Me.pGetMVFCByAssetClassRowChangingEvent) Is Nothing) Then
                    RaiseEvent pGetMVFCByAssetClassRowChanging(Me, New pGetMVFCByAssetClassRowChangeEvent(CType(e.Row,pGetMVFCByAssetClassRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires after deletion, when the row is in the Deleted state, so a handler reading
                ' its current values gets an exception.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pGetMVFCByAssetClassRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pGetMVFCByAssetClassRowDeleted(Me, New pGetMVFCByAssetClassRowChangeEvent(CType(e.Row,pGetMVFCByAssetClassRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before deletion, while the row's values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pGetMVFCByAssetClassRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pGetMVFCByAssetClassRowDeleting(Me, New pGetMVFCByAssetClassRowChangeEvent(CType(e.Row,pGetMVFCByAssetClassRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepGetMVFCByAssetClassRow(ByVal row As pGetMVFCByAssetClassRow)
                ' Rows.Remove deletes the row and detaches it at once, with no pending deletion
                ' left to undo through RejectChanges.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that XML serialization uses for this table. It holds any
                ' number of XML Schema elements followed by one required diffgram element, and two
                ' fixed attributes that name the DataSet namespace and the table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies both the namespace value and the full
                ' schema used below.
                Dim ds As DsProGenBo = New DsProGenBo()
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
                attribute2.FixedValue = "pGetMVFCByAssetClassDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Before the schema is added, the code checks whether the set already holds a
                ' schema for the same target namespace. If it does, the new schema is added only
                ' when none of the existing ones has the same serialized bytes.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate is written
                        ' into s2, which is cleared first so that earlier bytes do not remain.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first test; only when the lengths match are
                            ' the bytes compared.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are read in step until s1 ends or a byte differs.
                                ' For two 100-byte schemas that differ in their 40th byte, the
                                ' loop stops with s1.Position at 40, which is short of 100, so the
                                ' code moves on to the next schema.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, and the type is
                                ' returned without adding a duplicate schema to the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the method returns early
                        ' from inside the loop or ends normally.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No identical schema was found, or the namespace was absent, so the DataSet
                ' schema is registered and later lookups can find it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionTrnFundBrokerExpDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnFundBrokerExpRow)
            
            ''' <summary>
            ''' Cached reference to the CummAmount column, set by InitClass for a new table and by
            ''' InitVars for a cloned or deserialized one.
            ''' </summary>
            Private columnCummAmount As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Cached reference to the qCPCode column, kept in step with the columns collection in
            ''' the same way as columnCummAmount.
            ''' </summary>
            Private columnqCPCode As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionTrnFundBrokerExp"
                ' BeginInit and EndInit around InitClass let the columns and their constraints be
                ' set up as a batch, with checks held back until EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' Copies the settings of an existing table. The table must belong to a DataSet,
                ' because each comparison reads from table.DataSet.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' DataSet's values. Settings that match the DataSet stay inherited from it instead
                ' of being fixed on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string form, for example "en-US" against
                ' "en-US", so two CultureInfo objects for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whatever the DataSet holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds the columns from the serialized data, so InitClass
                ' is not called here. InitVars only binds the fields to the columns that were
                ' rebuilt.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummAmountColumn() As Global.System.Data.DataColumn
                Get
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the Rows collection, including rows marked Deleted that
                    ' are not yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnFundBrokerExpRow
                Get
                    ' Indexes into Rows and casts the result to the typed row. An index outside 0
                    ' to Count - 1 raises the collection's out-of-range exception.
                    Return CType(Me.Rows(index),pLorvoVexPositionTrnFundBrokerExpRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnFundBrokerExpRowChanging As pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnFundBrokerExpRowChanged As pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnFundBrokerExpRowDeleting As pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnFundBrokerExpRowDeleted As pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTrnFundBrokerExpRow(ByVal row As pLorvoVexPositionTrnFundBrokerExpRow)
                ' Adds a row built beforehand, normally by
                ' NewpLorvoVexPositionTrnFundBrokerExpRow. Column rules are checked when the row
                ' is added.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTrnFundBrokerExpRow(ByVal CummAmount As Decimal, ByVal qCPCode As String) As pLorvoVexPositionTrnFundBrokerExpRow
                ' NewRow goes through the base row builder, so this CType relies on this table
                ' creating rows of the typed class.
                Dim rowpLorvoVexPositionTrnFundBrokerExpRow As pLorvoVexPositionTrnFundBrokerExpRow = CType(Me.NewRow,pLorvoVexPositionTrnFundBrokerExpRow)
                ' Positions follow the column order, CummAmount then qCPCode. For example, (250D,
                ' "CP01") gives CummAmount = 250 and qCPCode = "CP01".
                Dim columnValuesArray() As Object = New Object() {CummAmount, qCPCode}
                rowpLorvoVexPositionTrnFundBrokerExpRow.ItemArray = columnValuesArray
                ' Rows.Add enforces qCPCode's rules at this point: a row left with DBNull there,
                ' or with a code longer than 20 characters, is not added.
                Me.Rows.Add(rowpLorvoVexPositionTrnFundBrokerExpRow)
                Return rowpLorvoVexPositionTrnFundBrokerExpRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' After the base Clone copies the schema, InitVars binds the clone's own column
                ' fields. Without that step, CummAmountColumn and qCPCodeColumn on the clone would
                ' return Nothing.
                Dim cln As pLorvoVexPositionTrnFundBrokerExpDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnFundBrokerExpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Called by the base class whenever it needs a fresh instance, for example during
                ' Clone, so the copies keep this typed class.
                Return New pLorvoVexPositionTrnFundBrokerExpDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The lookup by name depends on the names used in InitClass; renaming a column in
                ' one place needs the same change in the other.
                Me.columnCummAmount = MyBase.Columns("CummAmount")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The column order set here, CummAmount first and qCPCode second, is the order the
                ' Add overload's value array relies on.
                Me.columnCummAmount = New Global.System.Data.DataColumn("CummAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummAmount)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                ' CummAmount can be set only before its row joins the table, which is how the Add
                ' overload fills it.
                Me.columnCummAmount.ReadOnly = true
                ' qCPCode is required: a row whose qCPCode is DBNull cannot be added to the table.
                Me.columnqCPCode.AllowDBNull = false
                ' Codes longer than 20 characters are rejected when they are assigned.
                Me.columnqCPCode.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnFundBrokerExpRow() As pLorvoVexPositionTrnFundBrokerExpRow
                ' Returns a detached typed row with the column defaults. qCPCode must be given a
                ' value before the row is passed to AddpLorvoVexPositionTrnFundBrokerExpRow.
                Return CType(Me.NewRow,pLorvoVexPositionTrnFundBrokerExpRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
