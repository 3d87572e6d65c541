' Describes one table of a typed DataSet and supplies the XML schema for a related table type.
' GetTypedTableSchema builds an XML Schema complex type for TELVORALocalDivClaimDataTable and adds
' the DataSet's schema to the caller's schema set, unless a matching schema is already there.
' aaEQTHandlingFeeCalsavoDataTable holds thirteen typed columns, and six of them form the primary
' key. A table built fresh gets its columns from InitClass. A table restored by deserialization or
' Clone instead has its column fields rebound by name in InitVars. The row factory overrides make
' every row an aaEQTHandlingFeeCalsavoRow, which the casts in the add, find, item and event
' members depend on.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_MelbeVel
    
    Partial Public Class DsProEqtBo
        Inherits DataSet
        
        Partial Public Class TELVORALocalDivClaimDataTable
            Inherits TypedTableBase(Of TELVORALocalDivClaimRow)
            
            ''' <summary>
            ''' Builds the complex type in full before looking at the schema set, so every return
            ''' path hands back the same type object. The only side effect on xs is the possible Add
            ''' of the DataSet schema at the end.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProEqtBo = New DsProEqtBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Lets the content start with any number of elements from the XML Schema
                ' namespace, including none, and validates them only where a schema for them is
                ' known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Requires at least one element from the diffgram namespace, which carries the
                ' table's row data and changes. Lax processing again skips validation when no
                ' schema is known.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes have fixed values, the DataSet's namespace and the table type
                ' name, so a reader of the schema can tie the content back to this DataSet and
                ' table class.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' The fixed name here has to match the table class name for the attribute to
                ' identify it.
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "TELVORALocalDivClaimDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's own schema is what gets shared through xs, so a caller that asks
                ' for several tables of the same DataSet needs it only once.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison runs only when xs already holds schemas under the same target
                ' namespace. Otherwise the method goes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once, and each candidate in the set is
                        ' compared against these bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, so bytes left by an
                            ' earlier, longer candidate can't join the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A candidate whose serialized length differs is skipped without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops when s1 runs out or a pair
                                ' of read bytes differs. Reaching the end of s1 is then taken as a
                                ' match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' On a match the method returns without adding, so the set doesn't
                                ' get a second copy of the DataSet schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit from the Try,
                        ' including the early Return on a match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched. Adding the schema
                ' here gives xs a definition for the content the type refers to.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaEQTHandlingFeeCalsavoDataTable
            Inherits TypedTableBase(Of aaEQTHandlingFeeCalsavoRow)
            
            ''' <summary>
            ''' Each column field is assigned either in InitClass, for a table built fresh, or in
            ''' InitVars, for a table restored or cloned. The six fields from EffectiveDate to
            ''' IncorporationNo are the key columns.
            ''' </summary>
            Private columnEffectiveDate As DataColumn
            
            Private columnqExchgCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqCountryID As DataColumn
            
            Private columnIncorporationNo As DataColumn
            
            ''' <summary>
            ''' The handling fees are strings of up to five characters, while the two SST values are
            ''' Doubles. Callers have to convert fee text themselves.
            ''' </summary>
            Private columnLocalHandlingFee As DataColumn
            
            Private columnLocalSST As DataColumn
            
            Private columnForeignHandlingFee As DataColumn
            
            Private columnForeignSST As DataColumn
            
            Private columnForeignCurrency As DataColumn
            
            ''' <summary>
            ''' KeyInBy and KeyInDate are plain required columns. Nothing in this class fills them
            ''' automatically.
            ''' </summary>
            Private columnKeyInBy As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            ''' <summary>
            ''' InitClass runs between BeginInit and EndInit, so the columns and the key constraint
            ''' are all in place as the table finishes initializing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaEQTHandlingFeeCalsavo"
                ' The table name is set before the columns are built and stays
                ' "aaEQTHandlingFeeCalsavo" for tables made this way.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table. It neither adds columns nor
            ''' calls InitVars, so the column fields stay Nothing until something else binds them.
            ''' table.DataSet must not be Nothing, since its settings are read below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' differs from its DataSet. Where they agree, the new table keeps its default for
                ' that setting.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString rather than by
                ' reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is deserialized. The base constructor restores the columns, and
            ''' InitVars then points the typed fields at them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                ' Without this call every typed column property would return Nothing after
                ' deserialization.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' All thirteen column properties return the cached field without any lookup. Each one
            ''' is Nothing until InitClass or InitVars has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EffectiveDateColumn() As DataColumn
                Get
                    Return Me.columnEffectiveDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qExchgCodeColumn() As DataColumn
                Get
                    Return Me.columnqExchgCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IncorporationNoColumn() As DataColumn
                Get
                    Return Me.columnIncorporationNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LocalHandlingFeeColumn() As DataColumn
                Get
                    Return Me.columnLocalHandlingFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LocalSSTColumn() As DataColumn
                Get
                    Return Me.columnLocalSST
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignHandlingFeeColumn() As DataColumn
                Get
                    Return Me.columnForeignHandlingFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignSSTColumn() As DataColumn
                Get
                    Return Me.columnForeignSST
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignCurrencyColumn() As DataColumn
                Get
                    Return Me.columnForeignCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count includes rows that are marked Deleted but not yet removed by
            ''' AcceptChanges, so it can exceed the number of live rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaEQTHandlingFeeCalsavoRow
                Get
                    ' An index outside 0 to Count - 1 throws. The cast holds because
                    ' NewRowFromBuilder makes every row of this table an aaEQTHandlingFeeCalsavoRow.
                    Return CType(Me.Rows(index),aaEQTHandlingFeeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These are typed versions of the base row events. The On... overrides at the end of
            ''' the class raise them with the row already cast and the base Action passed through.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaEQTHandlingFeeCalsavoRowChanging As aaEQTHandlingFeeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaEQTHandlingFeeCalsavoRowChanged As aaEQTHandlingFeeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaEQTHandlingFeeCalsavoRowDeleting As aaEQTHandlingFeeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaEQTHandlingFeeCalsavoRowDeleted As aaEQTHandlingFeeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow or NewaaEQTHandlingFeeCalsavoRow.
            ''' Rows.Add rejects a row that belongs to another table, a row that is already added, a
            ''' null in any column and a duplicate key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaEQTHandlingFeeCalsavoRow(ByVal row As aaEQTHandlingFeeCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call and returns it. The arguments go in the
            ''' same order as the columns are added in InitClass. For example, passing "ABC" as
            ''' qTrnCode exceeds its MaxLength of 2 and throws before the row reaches the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaEQTHandlingFeeCalsavoRow( _
                        ByVal EffectiveDate As Date,  _
                        ByVal qExchgCode As String,  _
                        ByVal qFundCode As String,  _
                        ByVal qTrnCode As String,  _
                        ByVal qCountryID As String,  _
                        ByVal IncorporationNo As String,  _
                        ByVal LocalHandlingFee As String,  _
                        ByVal LocalSST As Double,  _
                        ByVal ForeignHandlingFee As String,  _
                        ByVal ForeignSST As Double,  _
                        ByVal ForeignCurrency As String,  _
                        ByVal KeyInBy As String,  _
                        ByVal KeyInDate As Date) As aaEQTHandlingFeeCalsavoRow
                Dim rowaaEQTHandlingFeeCalsavoRow As aaEQTHandlingFeeCalsavoRow = CType(Me.NewRow,aaEQTHandlingFeeCalsavoRow)
                ' This array is assigned by position, so its order must match the column order in
                ' InitClass. Adding a column there without changing this array would shift the
                ' values.
                Dim columnValuesArray() As Object = New Object() {EffectiveDate, qExchgCode, qFundCode, qTrnCode, qCountryID, IncorporationNo, LocalHandlingFee, LocalSST, ForeignHandlingFee, ForeignSST, ForeignCurrency, KeyInBy, KeyInDate}
                ' Assigning ItemArray checks each value against its column's type and MaxLength. A
                ' failure leaves the row detached.
                rowaaEQTHandlingFeeCalsavoRow.ItemArray = columnValuesArray
                ' Two rows with the same six key values fail here with a ConstraintException. The
                ' row is built but not added.
                Me.Rows.Add(rowaaEQTHandlingFeeCalsavoRow)
                Return rowaaEQTHandlingFeeCalsavoRow
            End Function
            
            ''' <summary>
            ''' Rows.Find needs the primary key set in InitClass, and the values must follow its
            ''' column order. It returns Nothing when no row matches. For example, a second row that
            ''' repeats all six key values of an existing row can't be added, so at most one row
            ''' ever matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByEffectiveDateqExchgCodeqFundCodeqTrnCodeqCountryIDIncorporationNo(ByVal EffectiveDate As Date, ByVal qExchgCode As String, ByVal qFundCode As String, ByVal qTrnCode As String, ByVal qCountryID As String, ByVal IncorporationNo As String) As aaEQTHandlingFeeCalsavoRow
                Return CType(Me.Rows.Find(New Object() {EffectiveDate, qExchgCode, qFundCode, qTrnCode, qCountryID, IncorporationNo}),aaEQTHandlingFeeCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies only the structure, through CreateInstance, without the rows.
            ''' Its copied columns are not yet bound to this class's fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As aaEQTHandlingFeeCalsavoDataTable = CType(MyBase.Clone,aaEQTHandlingFeeCalsavoDataTable)
                ' Rebinds the typed column fields of the copy. Without it, the copy's column
                ' properties would return Nothing.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this when it needs a new empty table of the same type, so
            ''' clones and copies stay aaEQTHandlingFeeCalsavoDataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New aaEQTHandlingFeeCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name. A name missing from Columns leaves its field Nothing
            ''' rather than failing here, so these names must stay in step with InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnEffectiveDate = MyBase.Columns("EffectiveDate")
                Me.columnqExchgCode = MyBase.Columns("qExchgCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqCountryID = MyBase.Columns("qCountryID")
                Me.columnIncorporationNo = MyBase.Columns("IncorporationNo")
                Me.columnLocalHandlingFee = MyBase.Columns("LocalHandlingFee")
                Me.columnLocalSST = MyBase.Columns("LocalSST")
                Me.columnForeignHandlingFee = MyBase.Columns("ForeignHandlingFee")
                Me.columnForeignSST = MyBase.Columns("ForeignSST")
                Me.columnForeignCurrency = MyBase.Columns("ForeignCurrency")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            ''' <summary>
            ''' The order of the Columns.Add calls fixes the column positions that the ItemArray in
            ''' the add method relies on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Every column is mapped as an XML element, so each value is written as a child
                ' element of the row when the data is serialized to XML.
                Me.columnEffectiveDate = New DataColumn("EffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEffectiveDate)
                Me.columnqExchgCode = New DataColumn("qExchgCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqExchgCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqCountryID = New DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                Me.columnIncorporationNo = New DataColumn("IncorporationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIncorporationNo)
                Me.columnLocalHandlingFee = New DataColumn("LocalHandlingFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLocalHandlingFee)
                Me.columnLocalSST = New DataColumn("LocalSST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLocalSST)
                Me.columnForeignHandlingFee = New DataColumn("ForeignHandlingFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignHandlingFee)
                Me.columnForeignSST = New DataColumn("ForeignSST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignSST)
                Me.columnForeignCurrency = New DataColumn("ForeignCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignCurrency)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The final true makes this six-column unique constraint the table's primary key,
                ' which is what Rows.Find in the Find method relies on. The key covers
                ' EffectiveDate, qExchgCode, qFundCode, qTrnCode, qCountryID and IncorporationNo,
                ' in that order.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEffectiveDate, Me.columnqExchgCode, Me.columnqFundCode, Me.columnqTrnCode, Me.columnqCountryID, Me.columnIncorporationNo}, true))
                ' No column gets a default value, and every column refuses DBNull. A row therefore
                ' has to have all thirteen values set before it can be added.
                Me.columnEffectiveDate.AllowDBNull = false
                Me.columnqExchgCode.AllowDBNull = false
                ' MaxLength applies to strings. Assigning a longer value, such as a 26-character
                ' exchange code here, throws at the time of assignment.
                Me.columnqExchgCode.MaxLength = 25
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqCountryID.AllowDBNull = false
                Me.columnqCountryID.MaxLength = 2
                Me.columnIncorporationNo.AllowDBNull = false
                Me.columnIncorporationNo.MaxLength = 20
                Me.columnLocalHandlingFee.AllowDBNull = false
                ' LocalHandlingFee and ForeignHandlingFee are limited to five characters, so a fee
                ' held as text, such as "12.50", just fits.
                Me.columnLocalHandlingFee.MaxLength = 5
                Me.columnLocalSST.AllowDBNull = false
                Me.columnForeignHandlingFee.AllowDBNull = false
                Me.columnForeignHandlingFee.MaxLength = 5
                Me.columnForeignSST.AllowDBNull = false
                Me.columnForeignCurrency.AllowDBNull = false
                ' ForeignCurrency allows at most three characters. The two SST Double columns have
                ' no length limit.
                Me.columnForeignCurrency.MaxLength = 3
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaEQTHandlingFeeCalsavoRow() As aaEQTHandlingFeeCalsavoRow
                ' The new row is detached. It joins the table only through Rows.Add or
                ' AddaaEQTHandlingFeeCalsavoRow, and every column must be set first because none
                ' allows DBNull.
                Return CType(Me.NewRow,aaEQTHandlingFeeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Makes NewRow and table loading build typed rows. The casts to
                ' aaEQTHandlingFeeCalsavoRow elsewhere in this class depend on this.
                Return New aaEQTHandlingFeeCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table uses when it creates typed row
            ''' arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaEQTHandlingFeeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first. The typed event is raised, with the row cast to
                ' aaEQTHandlingFeeCalsavoRow, only when a handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaEQTHandlingFeeCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaEQTHandlingFeeCalsavoRowChanged(Me, New aaEQTHandlingFeeCalsavoRowChangeEvent(CType(e.Row,aaEQTHandlingFeeCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a row change takes effect. The typed Changing event gets the same row
            ''' and Action as the base event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaEQTHandlingFeeCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaEQTHandlingFeeCalsavoRowChanging(Me, New aaEQTHandlingFeeCalsavoRowChangeEvent(CType(e.Row,aaEQTHandlingFeeCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is deleted. A handler can't read the row's current values
            ''' anymore, only its Original version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The typed Deleted event is raised only when a handler is attached, after the
                ' base handler has run.
                If (Not (Me.aaEQTHandlingFeeCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaEQTHandlingFeeCalsavoRowDeleted(Me, New aaEQTHandlingFeeCalsavoRowChangeEvent(CType(e.Row,aaEQTHandlingFeeCalsavoRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
