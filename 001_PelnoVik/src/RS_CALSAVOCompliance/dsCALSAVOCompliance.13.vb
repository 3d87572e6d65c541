' Defines the strongly typed in-memory table for breach action records, nested in the dataset
' class: an 18-column schema, typed column accessors, typed row creation and removal, lookup by
' the integer key, and typed change events. The public constructor builds the schema through
' InitClass between BeginInit and EndInit. Paths that receive columns from elsewhere, such as
' deserialization and Clone, call InitVars instead, which rebinds the cached column fields by
' name. Rows are produced through NewRowFromBuilder, so each row object is an AML_BreachActionRow,
' and the indexer, FindByqActionID and the event wrappers all rely on that cast.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCompliance
    
    Partial Public Class dsCALSAVOCompliance
        Inherits Global.System.Data.DataSet
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class AML_BreachActionDataTable
            Inherits Global.System.Data.TypedTableBase(Of AML_BreachActionRow)
            
            ''' <summary>
            ''' Cached column references, one per schema column. They are set either by InitClass,
            ''' which creates the columns, or by InitVars, which looks them up by name, and they
            ''' stay Nothing until one of these runs. The names used in InitClass and InitVars must
            ''' match exactly, or the field is left Nothing and its accessor property returns
            ''' Nothing.
            ''' </summary>
            Private columnqActionID As Global.System.Data.DataColumn
            
            Private columnBreachSerialCode As Global.System.Data.DataColumn
            
            Private columnResolutionNumber As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnResolutionStartDate As Global.System.Data.DataColumn
            
            Private columnBreachScore As Global.System.Data.DataColumn
            
            Private columnResolutionCloseDate As Global.System.Data.DataColumn
            
            Private columnActionTaken As Global.System.Data.DataColumn
            
            Private columnNote As Global.System.Data.DataColumn
            
            Private columnDocumentPath As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnArchiveFlag As Global.System.Data.DataColumn
            
            Private columnArchiveDate As Global.System.Data.DataColumn
            
            Private columnCustomerID As Global.System.Data.DataColumn
            
            Private columnqBreachCode As Global.System.Data.DataColumn
            
            Private columnClientName As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before the columns exist, and InitClass runs between
                ' BeginInit and EndInit. This keeps the table in its initialization state while
                ' all columns and the primary key constraint are added.
                MyBase.New
                Me.TableName = "AML_BreachAction"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' This constructor copies only table-level settings from another table and adds no
                ' columns. CaseSensitive, Locale and Namespace are copied only when they differ
                ' from the source table's dataset, so matching values keep following the owning
                ' dataset. The source table must belong to a DataSet, because table.DataSet is
                ' dereferenced without a check.
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name strings, so two different CultureInfo
                ' objects for the same culture count as equal, and the locale is not copied.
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
                ' The base constructor restores the columns from the serialized data, but the
                ' cached fields are not part of that. InitVars must follow, or every column
                ' accessor would return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qActionIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Each column accessor returns a cached field without looking anything up.
                    ' Callers use these DataColumn objects to index rows or build expressions
                    ' without repeating the column name strings.
                    Return Me.columnqActionID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BreachSerialCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBreachSerialCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ResolutionNumberColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnResolutionNumber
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
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ResolutionStartDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnResolutionStartDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BreachScoreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBreachScore
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ResolutionCloseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnResolutionCloseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActionTakenColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnActionTaken
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNote
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DocumentPathColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDocumentPath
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ArchiveFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnArchiveFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ArchiveDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnArchiveDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustomerIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustomerID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBreachCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBreachCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClientNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClientName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows marked Deleted that have not yet been accepted,
                    ' so this can be larger than the number of rows a caller can read values from.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As AML_BreachActionRow
                Get
                    ' The cast always succeeds because NewRowFromBuilder creates every row as an
                    ' AML_BreachActionRow. An index outside 0 to Count minus 1 throws from the
                    ' Rows collection.
                    Return CType(Me.Rows(index),AML_BreachActionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the base DataTable row events. They are raised from the
            ''' On* overrides below, after the base handlers run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_BreachActionRowChanging As AML_BreachActionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_BreachActionRowChanged As AML_BreachActionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_BreachActionRowDeleting As AML_BreachActionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_BreachActionRowDeleted As AML_BreachActionRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddAML_BreachActionRow(ByVal row As AML_BreachActionRow)
                ' The row must come from NewAML_BreachActionRow on this table. A row already
                ' attached to a table is rejected by Rows.Add, and any column still DBNull fails
                ' here because every column disallows nulls.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddAML_BreachActionRow( _
                        ByVal BreachSerialCode As String,  _
                        ByVal ResolutionNumber As Integer,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal ResolutionStartDate As Date,  _
                        ByVal BreachScore As Integer,  _
                        ByVal ResolutionCloseDate As Date,  _
                        ByVal ActionTaken As String,  _
                        ByVal Note As String,  _
                        ByVal DocumentPath As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal ArchiveFlag As Boolean,  _
                        ByVal ArchiveDate As Date,  _
                        ByVal CustomerID As String,  _
                        ByVal qBreachCode As String,  _
                        ByVal ClientName As String) As AML_BreachActionRow
                ' NewRow has already given qActionID its auto-increment value. For example, the
                ' first row in a fresh table gets -1 and the second gets -2. Every other column is
                ' still DBNull at this point.
                Dim rowAML_BreachActionRow As AML_BreachActionRow = CType(Me.NewRow,AML_BreachActionRow)
                ' The array positions must match the column order added in InitClass. The leading
                ' Nothing sits in the qActionID slot, and ItemArray leaves a column unchanged when
                ' its slot holds Nothing, so the auto-increment key from NewRow survives. A
                ' Nothing passed for any string argument likewise leaves that column DBNull, and
                ' Rows.Add then throws because the column disallows nulls.
                Dim columnValuesArray() As Object = New Object() {Nothing, BreachSerialCode, ResolutionNumber, qFundCode, qStockCode, ResolutionStartDate, BreachScore, ResolutionCloseDate, ActionTaken, Note, DocumentPath, KeyInDate, KeyInBy, ArchiveFlag, ArchiveDate, CustomerID, qBreachCode, ClientName}
                ' Each value is checked against its column as it is assigned. A string longer than
                ' that column's MaxLength, for example a BreachSerialCode of 21 characters, is
                ' rejected with an exception before the row is ever added.
                rowAML_BreachActionRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowAML_BreachActionRow)
                Return rowAML_BreachActionRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqActionID(ByVal qActionID As Integer) As AML_BreachActionRow
                ' Rows.Find searches on the table's primary key, which is qActionID because of the
                ' constraint in InitClass. It returns Nothing when no row has the given key.
                Return CType(Me.Rows.Find(New Object() {qActionID}),AML_BreachActionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a new instance obtained from
                ' CreateInstance. InitVars then rebinds the clone's cached fields to the clone's
                ' own columns, so its accessor properties return the clone's columns.
                Dim cln As AML_BreachActionDataTable = CType(MyBase.Clone,AML_BreachActionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs an empty table of the same type, as
                ' Clone does. Returning the typed class keeps typed rows and accessors on the
                ' copy.
                Return New AML_BreachActionDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by exact column name. A name missing from Columns leaves its
                ' field Nothing without an error, so this assumes the schema was already built or
                ' restored with these names.
                Me.columnqActionID = MyBase.Columns("qActionID")
                Me.columnBreachSerialCode = MyBase.Columns("BreachSerialCode")
                Me.columnResolutionNumber = MyBase.Columns("ResolutionNumber")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnResolutionStartDate = MyBase.Columns("ResolutionStartDate")
                Me.columnBreachScore = MyBase.Columns("BreachScore")
                Me.columnResolutionCloseDate = MyBase.Columns("ResolutionCloseDate")
                Me.columnActionTaken = MyBase.Columns("ActionTaken")
                Me.columnNote = MyBase.Columns("Note")
                Me.columnDocumentPath = MyBase.Columns("DocumentPath")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnArchiveFlag = MyBase.Columns("ArchiveFlag")
                Me.columnArchiveDate = MyBase.Columns("ArchiveDate")
                Me.columnCustomerID = MyBase.Columns("CustomerID")
                Me.columnqBreachCode = MyBase.Columns("qBreachCode")
                Me.columnClientName = MyBase.Columns("ClientName")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls fixes each column's ordinal position, and
                ' AddAML_BreachActionRow's value array depends on that order. Moving or inserting
                ' a column here requires the same change there.
                Me.columnqActionID = New Global.System.Data.DataColumn("qActionID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqActionID)
                Me.columnBreachSerialCode = New Global.System.Data.DataColumn("BreachSerialCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBreachSerialCode)
                Me.columnResolutionNumber = New Global.System.Data.DataColumn("ResolutionNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnResolutionNumber)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnResolutionStartDate = New Global.System.Data.DataColumn("ResolutionStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnResolutionStartDate)
                Me.columnBreachScore = New Global.System.Data.DataColumn("BreachScore", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBreachScore)
                Me.columnResolutionCloseDate = New Global.System.Data.DataColumn("ResolutionCloseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnResolutionCloseDate)
                Me.columnActionTaken = New Global.System.Data.DataColumn("ActionTaken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActionTaken)
                Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNote)
                Me.columnDocumentPath = New Global.System.Data.DataColumn("DocumentPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDocumentPath)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnArchiveFlag = New Global.System.Data.DataColumn("ArchiveFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnArchiveFlag)
                Me.columnArchiveDate = New Global.System.Data.DataColumn("ArchiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnArchiveDate)
                Me.columnCustomerID = New Global.System.Data.DataColumn("CustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustomerID)
                Me.columnqBreachCode = New Global.System.Data.DataColumn("qBreachCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBreachCode)
                Me.columnClientName = New Global.System.Data.DataColumn("ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClientName)
                ' The final True makes this unique constraint the table's primary key. That is
                ' what Rows.Find in FindByqActionID requires; without it, Find throws instead of
                ' searching.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqActionID}, true))
                ' With a seed of -1 and a step of -1, keys assigned locally run -1, -2, -3 and so
                ' on. They always stay negative, and each new row gets the next one when NewRow
                ' creates it.
                Me.columnqActionID.AutoIncrement = true
                Me.columnqActionID.AutoIncrementSeed = -1
                Me.columnqActionID.AutoIncrementStep = -1
                Me.columnqActionID.AllowDBNull = false
                ' Once a row is in the table, qActionID cannot be changed through the row. The key
                ' can only come from auto-increment or be set while the row is still detached.
                Me.columnqActionID.ReadOnly = true
                Me.columnqActionID.Unique = true
                ' Every one of the 18 columns disallows DBNull, so a row can only be added once
                ' all its columns hold values. Setting a column back to DBNull on an attached row
                ' throws.
                Me.columnBreachSerialCode.AllowDBNull = false
                ' The MaxLength limits apply only to the string columns and are checked on each
                ' assignment. They range from 15 characters for CustomerID to 500 for
                ' DocumentPath.
                Me.columnBreachSerialCode.MaxLength = 20
                Me.columnResolutionNumber.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 50
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnResolutionStartDate.AllowDBNull = false
                Me.columnBreachScore.AllowDBNull = false
                Me.columnResolutionCloseDate.AllowDBNull = false
                Me.columnActionTaken.AllowDBNull = false
                Me.columnActionTaken.MaxLength = 200
                Me.columnNote.AllowDBNull = false
                ' A limit of Int32.MaxValue places no practical length bound on Note. It still
                ' disallows DBNull.
                Me.columnNote.MaxLength = 2147483647
                Me.columnDocumentPath.AllowDBNull = false
                Me.columnDocumentPath.MaxLength = 500
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnArchiveFlag.AllowDBNull = false
                Me.columnArchiveDate.AllowDBNull = false
                Me.columnCustomerID.AllowDBNull = false
                Me.columnCustomerID.MaxLength = 15
                Me.columnqBreachCode.AllowDBNull = false
                Me.columnqBreachCode.MaxLength = 50
                Me.columnClientName.AllowDBNull = false
                Me.columnClientName.MaxLength = 100
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewAML_BreachActionRow() As AML_BreachActionRow
                ' The returned row is detached, so it has a key from auto-increment but is not
                ' counted or findable until passed to AddAML_BreachActionRow. Each key drawn this
                ' way is used up even if the row is never added.
                Return CType(Me.NewRow,AML_BreachActionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base class calls this for every new row, including rows created while
                ' loading or merging. That is why every row in this table can be cast to
                ' AML_BreachActionRow.
                Return New AML_BreachActionRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base class, so row arrays it builds
                ' internally use the same type as NewRowFromBuilder.
                Return GetType(AML_BreachActionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, and the typed event is raised only when the hidden
                ' event delegate has at least one subscriber. This avoids building the wrapper
                ' event object when no one is listening.
                MyBase.OnRowChanged(e)
                If (Not (Me.AML_BreachActionRowChangedEvent) Is Nothing) Then
                    RaiseEvent AML_BreachActionRowChanged(Me, New AML_BreachActionRowChangeEvent(CType(e.Row,AML_BreachActionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed. A handler that throws here stops the
                ' change, because the exception passes back through the base call path that
                ' triggered it.
                MyBase.OnRowChanging(e)
                If (Not (Me.AML_BreachActionRowChangingEvent) Is Nothing) Then
                    RaiseEvent AML_BreachActionRowChanging(Me, New AML_BreachActionRowChangeEvent(CType(e.Row,AML_BreachActionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' When this fires the row's state is Deleted, so handlers can read its original
                ' values but reading its current values throws.
                MyBase.OnRowDeleted(e)
                If (Not (Me.AML_BreachActionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent AML_BreachActionRowDeleted(Me, New AML_BreachActionRowChangeEvent(CType(e.Row,AML_BreachActionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the row is marked Deleted, so handlers can still read the row's
                ' current values here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.AML_BreachActionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent AML_BreachActionRowDeleting(Me, New AML_BreachActionRowChangeEvent(CType(e.Row,AML_BreachActionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveAML_BreachActionRow(ByVal row As AML_BreachActionRow)
                ' Rows.Remove detaches the row at once instead of marking it Deleted. No pending
                ' deletion is kept for it, and the Deleted events fire as part of the removal.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
