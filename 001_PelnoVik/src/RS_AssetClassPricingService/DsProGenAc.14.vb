' Continues the typed DataSet DsProGenAc: it finishes the XML schema provider of
' pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable and defines
' BoAAAACFundPoolAssignedDataTable, a strongly typed table of thirteen columns keyed on the pair
' qPoolID and Pools. The public constructor runs InitClass between BeginInit and EndInit to create
' the columns and the key constraint. The serialization constructor and Clone instead run
' InitVars, which binds the cached column fields by name to columns that already exist. Rows are
' created through the base NewRow, which calls NewRowFromBuilder, so every row is typed; base row
' events are re-raised as typed events. The schema function adds the data set's schema to the
' caller's set unless a copy it judges identical is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_AssetClassPricingService
    
    Partial Public Class DsProGenAc
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow)
            
            ''' <summary>
            ''' Describes the table type to XML serializers as a wildcard sequence: first any number
            ''' of elements from the XSD namespace, then one diffgram element, plus two fixed
            ''' attributes naming the data set's namespace and this table type. As a side effect it
            ''' places the data set's full schema in xs, so the caller's schema set grows by at most
            ''' one schema per call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProGenAc instance is built only to read its Namespace and
                ' serializable schema; it is never returned or stored.
                Dim ds As DsProGenAc = New DsProGenAc()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue is how XmlSchemaAny expresses
                ' unbounded, so the sequence may open with zero or more schema elements.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard content only where a matching schema is known
                ' and accepts it unchecked otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so together with MinOccurs 1 exactly one
                ' diffgram element is required after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed value means any instance document must carry exactly this namespace
                ' string in the attribute, tying the table XML to this data set's namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when xs already holds schemas for the same target
                ' namespace; with none, control skips straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The data set schema is serialized once into s1, while s2 is cleared with
                        ' SetLength(0) and refilled for each candidate, so one buffer serves the
                        ' whole loop.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter; only candidates whose
                            ' serialized size matches are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are read in step and the loop stops when s1 reaches
                                ' its end or a pair of read bytes differs. For s1 = A B C and s2 =
                                ' A X C, the first pair matches, the second differs at position 2,
                                ' so the loop exits with Position 2 of Length 3 and the next
                                ' candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, so the schema
                                ' already present in xs is reused.
                                If (s1.Position = s1.Length) Then
                                    ' Returning here skips xs.Add, so an equal schema is not added
                                    ' a second time; the Finally block still runs and closes both
                                    ' streams.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early return, on normal loop exit and on an exception from
                        ' Write, so both memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the target namespace or no candidate matched;
                ' the data set schema is added so it sits in the set alongside the returned type.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoAAAACFundPoolAssignedDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAACFundPoolAssignedRow)
            
            ''' <summary>
            ''' Cached column references for fast typed access; InitClass fills them when the table
            ''' is built and InitVars refills them by name after Clone or deserialization, and the
            ''' Column properties and InitClass constraints read them.
            ''' </summary>
            Private columnqPoolID As Global.System.Data.DataColumn
            
            Private columnPoolIDName As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Together with columnqPoolID this column forms the primary key that
            ''' FindByqPoolIDPools searches.
            ''' </summary>
            Private columnPools As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The six amount fields here and below are Decimal columns and, like every column of
            ''' the table, may not hold DBNull.
            ''' </summary>
            Private columnAuditorFeeAmt As Global.System.Data.DataColumn
            
            Private columnOtherCharges1 As Global.System.Data.DataColumn
            
            Private columnOtherCharges2 As Global.System.Data.DataColumn
            
            Private columnOtherCharges3 As Global.System.Data.DataColumn
            
            Private columnCustodianFeeAmt As Global.System.Data.DataColumn
            
            Private columnBrokerageFeeAmt As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The only Date column; it is also non-nullable, so every row needs an explicit date.
            ''' </summary>
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before InitClass so the columns and constraint are created
                ' on a table that already carries its final name.
                MyBase.New
                Me.TableName = "BoAAAACFundPoolAssigned"
                ' BeginInit and EndInit bracket InitClass so the column and constraint setup is
                ' applied as one initialization batch.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only when the source differs from
                ' its data set; when they match, the setting is left unset on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names rather than by object identity.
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
                ' The base constructor restores the columns from the serialized state, so only
                ' InitVars runs; calling InitClass here would add columns whose names already
                ' exist, which the column collection rejects with DuplicateNameException.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qPoolIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Each Column property returns its cached field directly, so no lookup by name
                    ' happens per access; the value is whatever InitClass or InitVars last stored.
                    Return Me.columnqPoolID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PoolIDNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPoolIDName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PoolsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPools
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AuditorFeeAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAuditorFeeAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherCharges1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOtherCharges1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherCharges2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOtherCharges2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherCharges3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOtherCharges3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustodianFeeAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerageFeeAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBrokerageFeeAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted whose deletion has
                    ' not yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAACFundPoolAssignedRow
                Get
                    ' The cast holds because NewRowFromBuilder makes every row of this table a
                    ' BoAAAACFundPoolAssignedRow; an index outside 0 to Count minus 1 throws from
                    ' Rows.
                    Return CType(Me.Rows(index),BoAAAACFundPoolAssignedRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed events are raised from the OnRow overrides below after the base handling,
            ''' and only when at least one handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAACFundPoolAssignedRowChanging As BoAAAACFundPoolAssignedRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAACFundPoolAssignedRowChanged As BoAAAACFundPoolAssignedRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAACFundPoolAssignedRowDeleting As BoAAAACFundPoolAssignedRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAACFundPoolAssignedRowDeleted As BoAAAACFundPoolAssignedRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAACFundPoolAssignedRow(ByVal row As BoAAAACFundPoolAssignedRow)
                ' The row should come from NewBoAAAACFundPoolAssignedRow of this table; Rows.Add
                ' throws if the row already belongs to a table, and it checks the key and non-null
                ' rules on insert.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAACFundPoolAssignedRow( _
                        ByVal qPoolID As String,  _
                        ByVal PoolIDName As String,  _
                        ByVal Pools As String,  _
                        ByVal qFundCode As String,  _
                        ByVal Description As String,  _
                        ByVal AuditorFeeAmt As Decimal,  _
                        ByVal OtherCharges1 As Decimal,  _
                        ByVal OtherCharges2 As Decimal,  _
                        ByVal OtherCharges3 As Decimal,  _
                        ByVal CustodianFeeAmt As Decimal,  _
                        ByVal BrokerageFeeAmt As Decimal,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As BoAAAACFundPoolAssignedRow
                ' NewRow returns a detached typed row with this table's columns, so the key and
                ' null checks happen only at Rows.Add below.
                Dim rowBoAAAACFundPoolAssignedRow As BoAAAACFundPoolAssignedRow = CType(Me.NewRow,BoAAAACFundPoolAssignedRow)
                ' ItemArray assigns by position, so the order here must match the column order in
                ' InitClass; for example the sixth value, AuditorFeeAmt, lands in the sixth
                ' column, AuditorFeeAmt.
                Dim columnValuesArray() As Object = New Object() {qPoolID, PoolIDName, Pools, qFundCode, Description, AuditorFeeAmt, OtherCharges1, OtherCharges2, OtherCharges3, CustodianFeeAmt, BrokerageFeeAmt, KeyInDate, KeyInBy}
                rowBoAAAACFundPoolAssignedRow.ItemArray = columnValuesArray
                ' Rows.Add enforces the primary key, so a second row with the same qPoolID and
                ' Pools pair throws ConstraintException and the table is left unchanged.
                Me.Rows.Add(rowBoAAAACFundPoolAssignedRow)
                Return rowBoAAAACFundPoolAssignedRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqPoolIDPools(ByVal qPoolID As String, ByVal Pools As String) As BoAAAACFundPoolAssignedRow
                ' Rows.Find searches by the primary key from InitClass and takes the values in key
                ' order, qPoolID then Pools; it returns Nothing when no row matches.
                Return CType(Me.Rows.Find(New Object() {qPoolID, Pools}),BoAAAACFundPoolAssignedRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and gives it its own
                ' column objects, so InitVars must rebind the copy's fields by name; otherwise its
                ' Column properties could point at columns it does not hold.
                Dim cln As BoAAAACFundPoolAssignedDataTable = CType(MyBase.Clone,BoAAAACFundPoolAssignedDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Called by the base when it needs a fresh instance, for example from Clone, so
                ' copies keep this typed class and not a plain DataTable.
                Return New BoAAAACFundPoolAssignedDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookups are by name and yield Nothing for a missing column, so these names must
                ' stay in step with the names used in InitClass.
                Me.columnqPoolID = MyBase.Columns("qPoolID")
                Me.columnPoolIDName = MyBase.Columns("PoolIDName")
                Me.columnPools = MyBase.Columns("Pools")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnAuditorFeeAmt = MyBase.Columns("AuditorFeeAmt")
                Me.columnOtherCharges1 = MyBase.Columns("OtherCharges1")
                Me.columnOtherCharges2 = MyBase.Columns("OtherCharges2")
                Me.columnOtherCharges3 = MyBase.Columns("OtherCharges3")
                Me.columnCustodianFeeAmt = MyBase.Columns("CustodianFeeAmt")
                Me.columnBrokerageFeeAmt = MyBase.Columns("BrokerageFeeAmt")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element writes each column as a child element, not an attribute,
                ' when the table is serialized to XML.
                Me.columnqPoolID = New Global.System.Data.DataColumn("qPoolID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPoolID)
                Me.columnPoolIDName = New Global.System.Data.DataColumn("PoolIDName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPoolIDName)
                Me.columnPools = New Global.System.Data.DataColumn("Pools", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPools)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnAuditorFeeAmt = New Global.System.Data.DataColumn("AuditorFeeAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAuditorFeeAmt)
                Me.columnOtherCharges1 = New Global.System.Data.DataColumn("OtherCharges1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherCharges1)
                Me.columnOtherCharges2 = New Global.System.Data.DataColumn("OtherCharges2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherCharges2)
                Me.columnOtherCharges3 = New Global.System.Data.DataColumn("OtherCharges3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherCharges3)
                Me.columnCustodianFeeAmt = New Global.System.Data.DataColumn("CustodianFeeAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFeeAmt)
                Me.columnBrokerageFeeAmt = New Global.System.Data.DataColumn("BrokerageFeeAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBrokerageFeeAmt)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this unique constraint the primary key over qPoolID and
                ' Pools, which FindByqPoolIDPools relies on; a pair may appear at most once.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqPoolID, Me.columnPools}, true))
                Me.columnqPoolID.AllowDBNull = false
                ' The limit of 15 characters applies to the two key columns and qFundCode;
                ' 2147483647, Int32.MaxValue, leaves the name and description columns effectively
                ' unbounded, and KeyInBy is capped at 50.
                Me.columnqPoolID.MaxLength = 15
                Me.columnPoolIDName.AllowDBNull = false
                Me.columnPoolIDName.MaxLength = 2147483647
                Me.columnPools.AllowDBNull = false
                Me.columnPools.MaxLength = 15
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 2147483647
                ' No column accepts DBNull, so a row made by NewBoAAAACFundPoolAssignedRow must
                ' have every value set before it is added, or the add throws
                ' NoNullAllowedException.
                Me.columnAuditorFeeAmt.AllowDBNull = false
                Me.columnOtherCharges1.AllowDBNull = false
                Me.columnOtherCharges2.AllowDBNull = false
                Me.columnOtherCharges3.AllowDBNull = false
                Me.columnCustodianFeeAmt.AllowDBNull = false
                Me.columnBrokerageFeeAmt.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAACFundPoolAssignedRow() As BoAAAACFundPoolAssignedRow
                ' Returns a detached row; it joins the table only when passed to the
                ' single-argument AddBoAAAACFundPoolAssignedRow.
                Return CType(Me.NewRow,BoAAAACFundPoolAssignedRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this, which is why every row in the table is typed and the
                ' casts in Item, Find and the event overrides succeed.
                Return New BoAAAACFundPoolAssignedRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base which row class to use when it builds typed row arrays, matching
                ' the class made in NewRowFromBuilder.
                Return GetType(BoAAAACFundPoolAssignedRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base runs first so untyped RowChanged handlers fire before the typed event.
                ' The Event field is the hidden handler field behind the event, and the null check
                ' skips building event arguments when nobody has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.BoAAAACFundPoolAssignedRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoAAAACFundPoolAssignedRowChanged(Me, New BoAAAACFundPoolAssignedRowChangeEvent(CType(e.Row,BoAAAACFundPoolAssignedRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before a change is committed, so a handler that throws stops the change
                ' from being applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAACFundPoolAssignedRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAACFundPoolAssignedRowChanging(Me, New BoAAAACFundPoolAssignedRowChangeEvent(CType(e.Row,BoAAAACFundPoolAssignedRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' At this point the row is in the Deleted state, so handlers that read its current
                ' values get DeletedRowInaccessibleException; only its original version stays
                ' readable.
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAACFundPoolAssignedRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAACFundPoolAssignedRowDeleted(Me, New BoAAAACFundPoolAssignedRowChangeEvent(CType(e.Row,BoAAAACFundPoolAssignedRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
