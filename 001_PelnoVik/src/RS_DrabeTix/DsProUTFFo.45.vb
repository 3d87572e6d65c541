' Defines two strongly typed DataTable classes nested in the DsProUTFFo DataSet. The first holds a
' single read-only Date column, qDate. The second exposes columns for distribution transaction
' fields such as units, distribution totals, taxation amounts, status and entry details. New rows
' come from NewRow, which routes through NewRowFromBuilder so the table's rows are its typed row
' class, and base row notifications are re-raised as typed events after the base handlers run.
' Column fields are bound by InitClass, which creates the columns, or by InitVars, which looks
' them up again after cloning or deserialization.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class fn_UTFSetProcessAccDateDataTable
            Inherits Global.System.Data.TypedTableBase(Of fn_UTFSetProcessAccDateRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is already in the Deleted state, so handlers
            ''' reading its current values get DeletedRowInaccessibleException; only
            ''' original-version values can still be read.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_UTFSetProcessAccDateRowDeleted As fn_UTFSetProcessAccDateRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row the caller got from Newfn_UTFSetProcessAccDateRow.
            ''' DataRowCollection.Add throws ArgumentException if the row belongs to another table
            ''' or is already in this one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addfn_UTFSetProcessAccDateRow(ByVal row As fn_UTFSetProcessAccDateRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call. For a date d, the array {d} fills
            ''' columns in column order, so d lands in qDate, the only column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addfn_UTFSetProcessAccDateRow(ByVal qDate As Date) As fn_UTFSetProcessAccDateRow
                Dim rowfn_UTFSetProcessAccDateRow As fn_UTFSetProcessAccDateRow = CType(Me.NewRow,fn_UTFSetProcessAccDateRow)
                Dim columnValuesArray() As Object = New Object() {qDate}
                ' Setting ItemArray here works even though qDate is ReadOnly, because ReadOnly
                ' only blocks changes after the row belongs to a table. Assigning qDate on a row
                ' that has already been added throws ReadOnlyException.
                rowfn_UTFSetProcessAccDateRow.ItemArray = columnValuesArray
                ' Adding the row fires the RowChanging and RowChanged notifications, which reach
                ' the typed events through the overrides below.
                Me.Rows.Add(rowfn_UTFSetProcessAccDateRow)
                Return rowfn_UTFSetProcessAccDateRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance obtained from CreateInstance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As fn_UTFSetProcessAccDateDataTable = CType(MyBase.Clone,fn_UTFSetProcessAccDateDataTable)
                ' Without this rebinding, the clone's columnqDate field would be unset, and the
                ' typed accessors would not reach the clone's own column.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Used by the base class whenever it needs a new empty table of this type, such as
            ''' when cloning, so the copy is this typed class rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New fn_UTFSetProcessAccDateDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds the column field by name to a column that already exists. Columns("qDate")
            ''' gives Nothing when no such column is present, so the field is then Nothing too.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqDate = MyBase.Columns("qDate")
            End Sub
            
            ''' <summary>
            ''' Creates the schema from scratch for a new table. It is the counterpart of InitVars,
            ''' which only looks up existing columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqDate = New Global.System.Data.DataColumn("qDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDate)
                ' ReadOnly makes qDate writable only before a row is added, through ItemArray or a
                ' detached row, as Addfn_UTFSetProcessAccDateRow does.
                Me.columnqDate.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' The returned row is detached; it joins the table only when passed to
            ''' Addfn_UTFSetProcessAccDateRow or Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newfn_UTFSetProcessAccDateRow() As fn_UTFSetProcessAccDateRow
                Return CType(Me.NewRow,fn_UTFSetProcessAccDateRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, which is why the CType casts to the typed row class in
            ''' the Add and New methods succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New fn_UTFSetProcessAccDateRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class this table holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(fn_UTFSetProcessAccDateRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Tests the event's backing field so the typed argument object is built only when
                ' some handler is attached.
                If (Not (Me.fn_UTFSetProcessAccDateRowChangedEvent) Is Nothing) Then
                    RaiseEvent fn_UTFSetProcessAccDateRowChanged(Me, New fn_UTFSetProcessAccDateRowChangeEvent(CType(e.Row,fn_UTFSetProcessAccDateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.fn_UTFSetProcessAccDateRowChangingEvent) Is Nothing) Then
                    RaiseEvent fn_UTFSetProcessAccDateRowChanging(Me, New fn_UTFSetProcessAccDateRowChangeEvent(CType(e.Row,fn_UTFSetProcessAccDateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.fn_UTFSetProcessAccDateRowDeletedEvent) Is Nothing) Then
                    RaiseEvent fn_UTFSetProcessAccDateRowDeleted(Me, New fn_UTFSetProcessAccDateRowChangeEvent(CType(e.Row,fn_UTFSetProcessAccDateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.fn_UTFSetProcessAccDateRowDeletingEvent) Is Nothing) Then
                    RaiseEvent fn_UTFSetProcessAccDateRowDeleting(Me, New fn_UTFSetProcessAccDateRowChangeEvent(CType(e.Row,fn_UTFSetProcessAccDateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that change at once, so the row is gone
            ''' without a Deleted state left for a later update to act on. Use the row's Delete
            ''' method when the removal must be recorded.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removefn_UTFSetProcessAccDateRow(ByVal row As fn_UTFSetProcessAccDateRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table when it is serialized. The type allows any
            ''' XML Schema elements followed by one diffgram element, and it fixes the DataSet
            ''' namespace and table type name as attributes. It also makes sure the DataSet's own
            ''' schema is in the caller's schema set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance supplies the namespace and serializable schema; none of
                ' its data is used.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 and MaxOccurs Decimal.MaxValue make the schema element slot optional
                ' and unbounded, while the diffgram slot below keeps the default of at most one
                ' and needs exactly one.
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
                attribute2.FixedValue = "fn_UTFSetProcessAccDateDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Schemas are matched first by target namespace; if none shares it, the loop is
                ' skipped and the DataSet schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1, and every candidate with the
                        ' same namespace is written into s2 for a byte-by-byte comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the previous candidate's bytes so each
                            ' comparison sees only the current schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different length cannot be identical, so the byte scan
                            ' runs only on equal lengths. For example, 900 bytes against 901 bytes
                            ' is skipped outright.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together until a byte differs or s1 is
                                ' exhausted. The position test comes first, so ReadByte is never
                                ' called past the end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered and the set is returned unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema matched byte for byte. The DataSet schema is
                ' then added, and the same complex type is returned as in the matching case.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class tmpUTFDailyIncomeDistTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of tmpUTFDailyIncomeDistTrnRow)
            
            ''' <summary>
            ''' Creates a standalone table with its schema built by InitClass. BeginInit and EndInit
            ''' bracket that setup so the table is in its initializing state while columns are
            ''' added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "tmpUTFDailyIncomeDistTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table that belongs to a DataSet. table.DataSet must
            ''' not be Nothing, since it is read in each comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only when they differ from the
                ' DataSet's, so in the matching case this table keeps following the DataSet's
                ' values instead of pinning an explicit copy.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name strings rather than by object
                ' identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since they have no
                ' DataSet-level value to fall back on.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the schema and rows from serialized data, and InitVars
            ''' then binds the column fields to the restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column accessor returns the field bound by InitClass or InitVars, so the
            ''' returned column is Nothing until one of them has run on this instance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDistTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqDistTrnID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFIDEventIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFIDEventID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' ExDate is one of the few columns here without the q prefix; the accessor names
            ''' follow the column names exactly, prefix or not.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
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
            Public ReadOnly Property UnitsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnits
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalDistributionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalDistribution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DividendEqualizationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDividendEqualization
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxableIncomeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxableIncome
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LocalTaxationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLocalTaxation
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignTaxationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnForeignTaxation
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NonAllowableExpColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNonAllowableExp
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NonTaxableIncColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNonTaxableInc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WTHTaxAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWTHTaxAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetDistAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetDistAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDistMethod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnEventTrxIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnEventTrxID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFEventIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUTFEventID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from designer property grids. The value is the number
            ''' of rows in the collection, including rows marked Deleted but not yet accepted.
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
            ''' The index is passed straight to the Rows collection, so a value outside 0 to Count-1
            ''' throws IndexOutOfRangeException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As tmpUTFDailyIncomeDistTrnRow
                Get
                    ' The cast assumes every stored row is the typed row class. A plain DataRow
                    ' placed in the collection would make this throw InvalidCastException.
                    Return CType(Me.Rows(index),tmpUTFDailyIncomeDistTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers attach through AddHandler, and the handler signature is fixed by the
            ''' tmpUTFDailyIncomeDistTrnRowChangeEventHandler delegate.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event tmpUTFDailyIncomeDistTrnRowChanging As tmpUTFDailyIncomeDistTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Subscribers of this event and the two around it all use the same delegate type and
            ''' argument shape, so one handler method can serve all three.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event tmpUTFDailyIncomeDistTrnRowChanged As tmpUTFDailyIncomeDistTrnRowChangeEventHandler
            
            ''' <summary>
            ''' A handler attached here runs while the row is still readable, before it is marked
            ''' Deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event tmpUTFDailyIncomeDistTrnRowDeleting As tmpUTFDailyIncomeDistTrnRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
