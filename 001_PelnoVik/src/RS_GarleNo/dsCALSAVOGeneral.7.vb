' Defines the typed tables paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable and
' aaDORDAVIORptWizardTemplateSaveDataTable, nested in the dsCALSAVOGeneral DataSet, on top of
' System.Data.TypedTableBase. Each table keeps one private DataColumn field per column. A newly
' constructed table fills those fields through InitClass. A cloned or deserialized table instead
' looks them up again by name through InitVars. Rows come from NewRow, which reaches
' NewRowFromBuilder, so every row is the typed row class; this is why the casts in the indexer and
' in the change handlers can hold. The row change overrides pass each untyped DataTable
' notification on to a matching typed event, and GetTypedTableSchema gives the table's XML schema
' for serialization, adding the DataSet schema to the caller's schema set at most once per
' identical copy.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class dsCALSAVOGeneral
        Inherits System.Data.DataSet
        
        Partial Public Class paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable
            Inherits System.Data.TypedTableBase(Of paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
            
            ''' <summary>
            ''' Returns the cached TableName column, which is the third column in the order
            ''' InitClass adds them. It is Nothing until InitClass or InitVars has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TableNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTableName
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designers by Browsable(false). It simply reports the row count,
            ''' including rows whose state is Deleted, because DataRowCollection keeps those until
            ''' changes are accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default indexer, so table(0) returns the first row already cast to the typed row
            ''' class. An index outside 0 to Count - 1 throws from the Rows collection before the
            ''' cast runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow
                Get
                    Return CType(Me.Rows(index),paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each of these four typed events is raised by the matching OnRow override below,
            ''' after the base DataTable event has fired.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChanging As paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChanged As paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORptTypeSelectByAssociateByRptTypeRowDeleting As paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORptTypeSelectByAssociateByRptTypeRowDeleted As paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row the caller built, typically one from
            ''' NewpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow. Adding a row that already
            ''' belongs to a table throws inside Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow(ByVal row As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from three values and appends it in one step. The values map by
            ''' position to qRptType, Description and TableName, the order in which InitClass adds
            ''' the columns; for example ("A1", "Desc", "T") gives a row whose qRptType is "A1".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow(ByVal qRptType As String, ByVal Description As String, ByVal TableName As String) As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow
                Dim rowpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow = CType(Me.NewRow,paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
                ' The array order must match the column order. A string longer than a column's
                ' MaxLength, such as a 51-character qRptType, is rejected when ItemArray is set.
                Dim columnValuesArray() As Object = New Object() {qRptType, Description, TableName}
                rowpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
                Return rowpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow
            End Function
            
            ''' <summary>
            ''' MyBase.Clone copies the structure into a fresh instance from CreateInstance.
            ''' InitVars then looks up the column fields by name, so the typed accessors use the
            ''' columns the clone actually holds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable = CType(MyBase.Clone,paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Overridden so base operations such as Clone and Copy produce this typed class rather
            ''' than a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each column field by name from the existing Columns collection instead of
            ''' creating columns. If a name is absent, the field becomes Nothing and the matching
            ''' accessor then returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqRptType = MyBase.Columns("qRptType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnTableName = MyBase.Columns("TableName")
            End Sub
            
            ''' <summary>
            ''' Creates the three string columns and fixes their order: qRptType, Description,
            ''' TableName. This order is the one the value-based Add overload relies on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqRptType = New System.Data.DataColumn("qRptType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptType)
                Me.columnDescription = New System.Data.DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnTableName = New System.Data.DataColumn("TableName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTableName)
                ' qRptType and Description are marked read-only, so their values are meant to be
                ' given when the row is built, as the Add overload does, and not edited
                ' afterwards.
                Me.columnqRptType.ReadOnly = true
                ' Length limits are 50 for qRptType, 200 for Description and 100 for TableName. A
                ' longer string assigned to one of these columns raises an ArgumentException.
                Me.columnqRptType.MaxLength = 50
                Me.columnDescription.ReadOnly = true
                Me.columnDescription.MaxLength = 200
                Me.columnTableName.MaxLength = 100
            End Sub
            
            ''' <summary>
            ''' Creates a detached typed row that carries this table's schema. It is not in Rows
            ''' until it is passed to AddpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow() As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow
                Return CType(Me.NewRow,paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
            End Function
            
            ''' <summary>
            ''' Called by DataTable whenever a row is created. Returning the typed row here is what
            ''' makes every CType to the row class in this table succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New paaDORDAVIORptTypeSelectByAssociateByRptTypeRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, matching the type that
            ''' NewRowFromBuilder creates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first, so untyped RowChanged handlers run before the typed
            ''' event. The cast of e.Row is valid because every row comes from NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChanged(Me, New paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent(CType(e.Row,paaDORDAVIORptTypeSelectByAssociateByRptTypeRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Same pattern for RowChanging. The base handlers run first, and an exception thrown
            ''' by any handler cancels the change before it is applied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChanging(Me, New paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent(CType(e.Row,paaDORDAVIORptTypeSelectByAssociateByRptTypeRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised after a row is deleted. The row object is still passed on, although its
            ''' current values may no longer be readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent paaDORDAVIORptTypeSelectByAssociateByRptTypeRowDeleted(Me, New paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent(CType(e.Row,paaDORDAVIORptTypeSelectByAssociateByRptTypeRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the delete takes effect, so the typed handlers still see the row's
            ''' current values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent paaDORDAVIORptTypeSelectByAssociateByRptTypeRowDeleting(Me, New paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent(CType(e.Row,paaDORDAVIORptTypeSelectByAssociateByRptTypeRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of marking it
            ''' Deleted. A later adapter update therefore issues no delete for it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIORptTypeSelectByAssociateByRptTypeRow(ByVal row As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider named by XmlSchemaProviderAttribute. It returns a complex type for
            ''' this table and makes sure the whole DataSet schema is present in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' an inline schema, with lax validation.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the DataSet diffgram
                ' namespace, which carries the row data.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the DataSet namespace and this table's class
                ' name, so a reader can tell which typed table the XML belongs to.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema of a new, empty dsCALSAVOGeneral instance is used, so it reflects
                ' only the DataSet's declared structure.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs already holds schemas for the same target namespace, each one is
                ' serialized and compared against the DataSet schema. This avoids adding a
                ' duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate schema, so it is truncated before
                            ' each write. s1 is written once.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped without reading. With equal
                            ' lengths, both streams are read in step from the start while their
                            ' bytes agree.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as finding the schema already
                                ' present, so type is returned without changing xs.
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
                ' Reached when no schema for the namespace exists or no candidate compared equal;
                ' the DataSet schema is then added before returning.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIORptWizardTemplateSaveDataTable
            Inherits System.Data.TypedTableBase(Of aaDORDAVIORptWizardTemplateSaveRow)
            
            ''' <summary>
            ''' Twenty cached column fields follow, one per column. The typed accessors below return
            ''' them directly, so they must be bound before use: by InitClass for a new table, or by
            ''' InitVars after deserialization.
            ''' </summary>
            Private columnvaRptName As System.Data.DataColumn
            
            Private columnqRptType As System.Data.DataColumn
            
            Private columnvaRptTitle As System.Data.DataColumn
            
            Private columnnvTableName As System.Data.DataColumn
            
            Private columnnvProcedure As System.Data.DataColumn
            
            Private columnnvDisplay As System.Data.DataColumn
            
            Private columnnvLink As System.Data.DataColumn
            
            Private columnnvParam As System.Data.DataColumn
            
            Private columnnvOperator As System.Data.DataColumn
            
            Private columnnvVal As System.Data.DataColumn
            
            Private columnFile As System.Data.DataColumn
            
            Private columnEditorList As System.Data.DataColumn
            
            Private columnViewerList As System.Data.DataColumn
            
            Private columnUDParamList As System.Data.DataColumn
            
            Private columnUDParamControl As System.Data.DataColumn
            
            Private columnUDParamDefVal As System.Data.DataColumn
            
            Private columnUDParamTag As System.Data.DataColumn
            
            Private columndtCreateOn As System.Data.DataColumn
            
            Private columnCreateBy As System.Data.DataColumn
            
            Private columndtLastModified As System.Data.DataColumn
            
            ''' <summary>
            ''' The table name is set before the columns are added. InitClass runs between BeginInit
            ''' and EndInit so the column setup counts as a single initialisation.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIORptWizardTemplateSave"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table. table must belong to a DataSet, since
            ''' table.DataSet is read for each comparison.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise the new table keeps its own defaults.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied. No columns are copied here.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base call restores the columns from info, and
            ''' InitVars must then bind the cached fields to them, or every accessor returns
            ''' Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each accessor returns its cached column field unchanged. The result is Nothing if
            ''' the fields were never bound.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaRptNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnvaRptName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqRptType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaRptTitleColumn() As System.Data.DataColumn
                Get
                    Return Me.columnvaRptTitle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property nvTableNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnnvTableName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property nvProcedureColumn() As System.Data.DataColumn
                Get
                    Return Me.columnnvProcedure
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property nvDisplayColumn() As System.Data.DataColumn
                Get
                    Return Me.columnnvDisplay
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property nvLinkColumn() As System.Data.DataColumn
                Get
                    Return Me.columnnvLink
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property nvParamColumn() As System.Data.DataColumn
                Get
                    Return Me.columnnvParam
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property nvOperatorColumn() As System.Data.DataColumn
                Get
                    Return Me.columnnvOperator
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property nvValColumn() As System.Data.DataColumn
                Get
                    Return Me.columnnvVal
                End Get
            End Property
            
            ''' <summary>
            ''' FileColumn, EditorListColumn, ViewerListColumn and the UDParam accessors follow the
            ''' same pattern, returning the field that was bound when the table was initialised.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FileColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFile
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EditorListColumn() As System.Data.DataColumn
                Get
                    Return Me.columnEditorList
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ViewerListColumn() As System.Data.DataColumn
                Get
                    Return Me.columnViewerList
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UDParamListColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUDParamList
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UDParamControlColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUDParamControl
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UDParamDefValColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUDParamDefVal
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
