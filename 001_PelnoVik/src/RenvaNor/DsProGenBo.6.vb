' Defines typed table classes nested in the DsProGenBo DataSet: the row-event, removal and schema
' members of the settlement master-detail table, and a complete six-column lookup table keyed on
' qEventTrxID. The lookup table builds its columns once in InitClass when constructed, and
' InitVars rebinds the column fields by name after deserialization or cloning; the column
' properties, the row adder and FindByqEventTrxID all rely on those fields. Each table forwards
' the base DataTable row events as typed events after the base handler has run.
' GetTypedTableSchema describes a table for XML serialization and adds the DataSet schema to the
' caller's schema set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexSettlementMasterDetailSelectDataTable
            Inherits TypedTableBase(Of pLorvoVexSettlementMasterDetailSelectRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handler runs first. The typed event is raised only when a handler is
                ' attached. The cast assumes every row in this table is a
                ' pLorvoVexSettlementMasterDetailSelectRow.
                MyBase.OnRowChanging(e)
                ' The VB backing field of an event is Nothing until a handler is attached, so
                ' checking it first avoids building the typed event arguments when nobody will
                ' receive them.
                If (Not (Me.pLorvoVexSettlementMasterDetailSelectRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementMasterDetailSelectRowChanging(Me, New pLorvoVexSettlementMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexSettlementMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised after the row has been marked deleted, so a handler that reads the row's
                ' current values will get an exception; only the original version stays readable.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexSettlementMasterDetailSelectRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementMasterDetailSelectRowDeleted(Me, New pLorvoVexSettlementMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexSettlementMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised before the row's state changes, so handlers here can still read the row's
                ' current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexSettlementMasterDetailSelectRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementMasterDetailSelectRowDeleting(Me, New pLorvoVexSettlementMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexSettlementMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexSettlementMasterDetailSelectRow(ByVal row As pLorvoVexSettlementMasterDetailSelectRow)
                ' Remove takes the row out of the collection entirely, unlike Delete, which leaves
                ' it in place with a Deleted state; a removed row therefore has no pending
                ' deletion to send to a data source.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The returned type is a sequence made of an optional, repeatable inline schema
                ' part followed by a required diffgram part, plus two fixed attributes naming the
                ' DataSet namespace and this table's type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' Accepts zero to unbounded elements from the XML Schema namespace with lax
                ' validation, so an inline schema may or may not appear.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' MaxOccurs is left at its default of one, so exactly one diffgram element is
                ' required.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fresh DsProGenBo instance supplies the namespace, so the fixed value is the
                ' DataSet's own namespace, not that of any instance being serialized.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexSettlementMasterDetailSelectDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for this target namespace, each one is
                ' compared byte for byte with the DataSet schema, so the same schema is not added
                ' twice when several typed tables describe themselves into one set.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' The second buffer is truncated before each candidate is written, so
                            ' bytes from an earlier, longer candidate cannot linger and distort
                            ' the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot be identical, so the
                            ' byte loop runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams one byte at a time and stops at the end or
                                ' at the first mismatch. With two 500-byte schemas that differ at
                                ' byte index 120, the loop reads that byte and exits with Position
                                ' at 121, which is not 500, so the candidate is rejected; if all
                                ' bytes match, Position reaches 500.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a full match ends the search early; the type is returned
                                ' without touching the set, and the Finally block still closes
                                ' both streams.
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
                ' Reached when no schema with this target namespace exists or when none matches
                ' byte for byte; the DataSet schema is then added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionTrnLookUpDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionTrnLookUpRow)
            
            ''' <summary>
            ''' Bound to the qEventTrxID column, which InitClass makes the primary key and which
            ''' FindByqEventTrxID searches.
            ''' </summary>
            Private columnqEventTrxID As DataColumn
            
            Private columnAccDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before the columns are built, and BeginInit and EndInit
                ' bracket InitClass so the columns and the constraint are added as a single
                ' initialization.
                MyBase.New
                Me.TableName = "pLorvoVexPositionTrnLookUp"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies settings from a plain DataTable but creates no columns, so the column
                ' fields stay Nothing until InitVars runs against a table that has the columns.
                ' table.DataSet is dereferenced, so the source table must belong to a DataSet.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value, so settings it inherits keep following the
                ' DataSet instead of being fixed on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two distinct culture objects for
                ' the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data, and
                ' InitVars then points the column fields at those restored columns, because
                ' InitClass does not run on this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As DataColumn
                Get
                    Return Me.columnAccDate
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
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designer property browsing. Rows.Count also counts rows that are marked
            ''' deleted but not yet accepted.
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnLookUpRow
                Get
                    ' The cast relies on every row being created through NewRowFromBuilder. An
                    ' index outside zero to Count minus one makes the row collection throw.
                    Return CType(Me.Rows(index),pLorvoVexPositionTrnLookUpRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each of these four typed events is raised by the matching OnRow override below,
            ''' after the base handler has run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnLookUpRowChanging As pLorvoVexPositionTrnLookUpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnLookUpRowChanged As pLorvoVexPositionTrnLookUpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnLookUpRowDeleting As pLorvoVexPositionTrnLookUpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnLookUpRowDeleted As pLorvoVexPositionTrnLookUpRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTrnLookUpRow(ByVal row As pLorvoVexPositionTrnLookUpRow)
                ' The row must be detached and must come from this table's NewRow; adding it
                ' enforces the primary key and non-null rules set in InitClass.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTrnLookUpRow(ByVal qEventTrxID As String, ByVal AccDate As Date, ByVal qFundCode As String, ByVal UnitFaceValue As Decimal, ByVal TradeDate As Date, ByVal MaturityDate As Date) As pLorvoVexPositionTrnLookUpRow
                ' NewRow starts every column as DBNull, and all six columns reject nulls, so the
                ' row is filled before it is added.
                Dim rowpLorvoVexPositionTrnLookUpRow As pLorvoVexPositionTrnLookUpRow = CType(Me.NewRow,pLorvoVexPositionTrnLookUpRow)
                ' The array order has to match the column order that InitClass adds: qEventTrxID,
                ' AccDate, qFundCode, UnitFaceValue, TradeDate, MaturityDate. Passing a
                ' 20-character qEventTrxID fails here because its MaxLength is 19.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, AccDate, qFundCode, UnitFaceValue, TradeDate, MaturityDate}
                rowpLorvoVexPositionTrnLookUpRow.ItemArray = columnValuesArray
                ' A qEventTrxID that already exists in the table makes Add throw a
                ' ConstraintException, and the row stays detached.
                Me.Rows.Add(rowpLorvoVexPositionTrnLookUpRow)
                Return rowpLorvoVexPositionTrnLookUpRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pLorvoVexPositionTrnLookUpRow
                ' Rows.Find searches by the primary key that InitClass sets on qEventTrxID and
                ' returns Nothing when no row has that value.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pLorvoVexPositionTrnLookUpRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into an instance made by CreateInstance;
                ' InitVars then binds the column fields by name to the columns the clone actually
                ' holds, so its typed properties refer to its own columns.
                Dim cln As pLorvoVexPositionTrnLookUpDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnLookUpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this whenever it needs a new table of the same shape, such
                ' as during Clone, so copies stay of this typed class.
                Return New pLorvoVexPositionTrnLookUpDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, so a table that lacks one of these columns leaves
                ' that field Nothing instead of throwing, and the typed properties then return
                ' Nothing.
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element writes each column as a child element in XML output. The
                ' order of these Add calls sets the column order that
                ' AddpLorvoVexPositionTrnLookUpRow relies on when it assigns ItemArray.
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                ' Passing True makes this unique constraint the table's primary key, which is what
                ' lets Rows.Find work in FindByqEventTrxID.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
                ' A primary key column cannot hold nulls, so every row needs a qEventTrxID value.
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' Strings longer than 19 characters are rejected when assigned to this column.
                Me.columnqEventTrxID.MaxLength = 19
                ' Every column from here on rejects DBNull, so a row from
                ' NewpLorvoVexPositionTrnLookUpRow cannot be added until all six values are set.
                Me.columnAccDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' qFundCode values are limited to 15 characters.
                Me.columnqFundCode.MaxLength = 15
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnTradeDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnLookUpRow() As pLorvoVexPositionTrnLookUpRow
                ' Returns a detached row whose columns all hold DBNull; it joins the table only
                ' through AddpLorvoVexPositionTrnLookUpRow or Rows.Add.
                Return CType(Me.NewRow,pLorvoVexPositionTrnLookUpRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Makes every row this table creates a pLorvoVexPositionTrnLookUpRow. The casts in
                ' Item, NewpLorvoVexPositionTrnLookUpRow and the row event handlers depend on this.
                Return New pLorvoVexPositionTrnLookUpRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type when it creates typed row arrays, for example for
                ' Select results.
                Return GetType(pLorvoVexPositionTrnLookUpRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Raised after a change has been applied; e.Action tells handlers whether the row
                ' was added, changed, committed or rolled back.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexPositionTrnLookUpRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnLookUpRowChanged(Me, New pLorvoVexPositionTrnLookUpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnLookUpRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before the change is applied, so the row still holds its earlier values
                ' while handlers run.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionTrnLookUpRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnLookUpRowChanging(Me, New pLorvoVexPositionTrnLookUpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnLookUpRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The deleted row is passed with its typed class, but only its original values can
                ' be read here.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionTrnLookUpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnLookUpRowDeleted(Me, New pLorvoVexPositionTrnLookUpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnLookUpRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Handlers run while the row is still intact and before it is marked deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionTrnLookUpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnLookUpRowDeleting(Me, New pLorvoVexPositionTrnLookUpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnLookUpRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTrnLookUpRow(ByVal row As pLorvoVexPositionTrnLookUpRow)
                ' Removes the row at once with no Deleted state, so a later update has no deletion
                ' to send for it.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
