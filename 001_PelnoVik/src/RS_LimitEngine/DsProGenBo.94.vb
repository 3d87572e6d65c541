' Defines two typed table classes nested in the DsProGenBo DataSet: the row and schema members of
' pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable, and
' spFOAAATrnProcessDataTable, a six-column table keyed by qTempTrnID. A table is built by its
' constructor, which creates the columns through InitClass, or rebuilt by Clone or
' deserialization, which re-bind the column fields through InitVars. Every row is created by the
' base NewRow through NewRowFromBuilder, so each row is the typed row class. Adds and removes go
' through Rows, and the base table routes each change into the OnRow overrides, which re-raise it
' as typed events after the base events. GetTypedTableSchema gives XML serialization a wrapper
' schema type and registers the DataSet's schema in the schema set at most once per matching copy.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
            
            ''' <summary>
            ''' Returns a row shaped by this table's columns but detached: it is not in Rows and
            ''' raises no row events until it is added to the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow() As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
                ' NewRow builds the row through the NewRowFromBuilder override below, so this cast
                ' always receives the typed row class.
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this whenever it creates a row, for example for NewRow or while
            ''' loading data, so every row in Rows is the typed class that the casts in the event
            ''' overrides expect.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, so base code that needs the row type
            ''' gets this class instead of plain DataRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first, so handlers of the untyped RowChanged event run before
            ''' the typed event; both receive the same row and the same DataRowAction.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' In VB the hidden ...Event field stays Nothing until a handler is attached, so
                ' this check skips building the typed event arguments when nobody is listening.
                If (Not (Me.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChanged(Me, New pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Changing fires before the change takes effect; an exception thrown by a handler
            ''' propagates to the code that made the edit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChanging(Me, New pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Deleted fires after the row has been deleted, with the same typed arguments as the
            ''' other three row events.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowDeleted(Me, New pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Deleting fires while the row is still in its previous state, before the deletion
            ''' happens.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowDeleting(Me, New pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that change at once, so no Deleted row
            ''' remains for a data adapter to send to the database; a deletion that must reach the
            ''' database goes through the row's Delete instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow(ByVal row As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' XML serialization calls this schema provider to describe the table; it returns a
            ''' wrapper type holding an inline schema plus a diffgram, and makes sure the schema set
            ''' xs holds the DataSet's own schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo supplies the DataSet namespace and schema; none of its tables
                ' are filled or read.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard admits inline XML Schema elements, optional and repeatable
                ' without limit (MaxOccurs Decimal.MaxValue stands for unbounded), validated
                ' laxly.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard must occur at least once and admits the DataSet diffgram
                ' element, which carries the rows with their change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Two fixed-value attributes record the DataSet's namespace and this table's class
                ' name on the wrapper type.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate check is needed only when xs already holds schemas for the same
                ' target namespace; otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both schemas are written to memory streams and compared as serialized bytes,
                    ' not as objects.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate so bytes from an earlier,
                            ' longer candidate cannot remain behind the new one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths rule a candidate out without reading a byte: a
                            ' 1200-byte dsSchema against a 1180-byte candidate moves straight on
                            ' to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream in step and stops at the end of
                                ' s1 or at the first unequal pair.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 read to its end counts as a matching schema already in xs, so
                                ' the wrapper type is returned and dsSchema is not added a second
                                ' time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally also runs on the early Return and on exceptions from Write, so
                        ' both streams are closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate matched or the namespace had no schemas yet.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spFOAAATrnProcessDataTable
            Inherits Global.System.Data.TypedTableBase(Of spFOAAATrnProcessRow)
            
            ''' <summary>
            ''' The column fields are set by InitClass when a table is built and re-bound by
            ''' InitVars after Clone or deserialization; the Column properties return them.
            ''' </summary>
            Private columnqTempTrnID As Global.System.Data.DataColumn
            
            Private columnqUploadID As Global.System.Data.DataColumn
            
            Private columnMsg As Global.System.Data.DataColumn
            
            Private columnErrMsg As Global.System.Data.DataColumn
            
            Private columnPassFlag As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TableName is set before InitClass builds the columns, and BeginInit and EndInit
            ''' bracket that setup as the base class's initialization pattern expects.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spFOAAATrnProcess"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, but no columns. table must
            ''' belong to a DataSet, because that DataSet's settings are read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source DataSet's values, so matching values stay inherited from whatever DataSet
                ' this table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name: "en-US" on the table and "en-US" on the DataSet
                ' count as equal even when they are separate CultureInfo objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied in every case.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the schema and rows from info, then InitVars binds the
            ''' column fields to the restored columns by name; without that step every Column
            ''' property would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTempTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTempTrnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUploadIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUploadID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MsgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMsg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ErrMsgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnErrMsg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PassFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPassFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count includes rows marked Deleted until their deletion is accepted.
            ''' Browsable(false) hides the property from design-time property grids.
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
            ''' Reads Rows by position, so deleted rows are returned too; an index outside 0 to
            ''' Count - 1 throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spFOAAATrnProcessRow
                Get
                    Return CType(Me.Rows(index),spFOAAATrnProcessRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events, raised by the OnRow overrides below after the matching base
            ''' events, with the row already cast to spFOAAATrnProcessRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessRowChanging As spFOAAATrnProcessRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessRowChanged As spFOAAATrnProcessRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessRowDeleting As spFOAAATrnProcessRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessRowDeleted As spFOAAATrnProcessRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was built by NewspFOAAATrnProcessRow and filled in; a row already in
            ''' this table or in another table is refused with an ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspFOAAATrnProcessRow(ByVal row As spFOAAATrnProcessRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values go into ItemArray by position, so the argument order must match the column
            ''' order in InitClass: ("T1", "U1", "ok", "", 1, "M1") gives qTempTrnID "T1" and
            ''' PassFlag 1. A qTempTrnID that is Nothing, is longer than 19 characters or is already
            ''' used makes the method throw, and no row is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspFOAAATrnProcessRow(ByVal qTempTrnID As String, ByVal qUploadID As String, ByVal Msg As String, ByVal ErrMsg As String, ByVal PassFlag As Integer, ByVal qMasterID As String) As spFOAAATrnProcessRow
                Dim rowspFOAAATrnProcessRow As spFOAAATrnProcessRow = CType(Me.NewRow,spFOAAATrnProcessRow)
                Dim columnValuesArray() As Object = New Object() {qTempTrnID, qUploadID, Msg, ErrMsg, PassFlag, qMasterID}
                rowspFOAAATrnProcessRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspFOAAATrnProcessRow)
                Return rowspFOAAATrnProcessRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches the primary key that Constraint1 sets in InitClass and returns
            ''' Nothing when no row has this key. Strings are matched by the table's CaseSensitive
            ''' setting: with it False, "ab" finds a row keyed "AB".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTempTrnID(ByVal qTempTrnID As String) As spFOAAATrnProcessRow
                Return CType(Me.Rows.Find(New Object() {qTempTrnID}),spFOAAATrnProcessRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema without rows; InitVars then points the copy's
            ''' column fields at the copy's own columns, not at this table's.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spFOAAATrnProcessDataTable = CType(MyBase.Clone,spFOAAATrnProcessDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this factory when it makes a copy of the table, so Clone and
            ''' Copy produce this typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spFOAAATrnProcessDataTable()
            End Function
            
            ''' <summary>
            ''' Each column is looked up by name; a name with no column leaves its field Nothing
            ''' instead of throwing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqTempTrnID = MyBase.Columns("qTempTrnID")
                Me.columnqUploadID = MyBase.Columns("qUploadID")
                Me.columnMsg = MyBase.Columns("Msg")
                Me.columnErrMsg = MyBase.Columns("ErrMsg")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
            End Sub
            
            ''' <summary>
            ''' The order of the Columns.Add calls sets the column ordinals that ItemArray fills in
            ''' AddspFOAAATrnProcessRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqTempTrnID = New Global.System.Data.DataColumn("qTempTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTempTrnID)
                Me.columnqUploadID = New Global.System.Data.DataColumn("qUploadID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUploadID)
                Me.columnMsg = New Global.System.Data.DataColumn("Msg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMsg)
                Me.columnErrMsg = New Global.System.Data.DataColumn("ErrMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrMsg)
                Me.columnPassFlag = New Global.System.Data.DataColumn("PassFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                ' The final True makes Constraint1 the table's primary key, the key that Rows.Find
                ' uses in FindByqTempTrnID.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTempTrnID}, true))
                ' Only qTempTrnID rejects DBNull; every other column keeps the default that allows
                ' it.
                Me.columnqTempTrnID.AllowDBNull = false
                Me.columnqTempTrnID.Unique = true
                ' MaxLength caps the characters of a string value, and assigning a longer string
                ' throws: 19 for qTempTrnID, 50 for qUploadID, 1000 for qMasterID.
                Me.columnqTempTrnID.MaxLength = 19
                Me.columnqUploadID.MaxLength = 50
                ' 2147483647 is Integer.MaxValue, so Msg and ErrMsg have no practical limit;
                ' PassFlag is an Integer and gets no length limit.
                Me.columnMsg.MaxLength = 2147483647
                Me.columnErrMsg.MaxLength = 2147483647
                Me.columnqMasterID.MaxLength = 1000
            End Sub
            
            ''' <summary>
            ''' The new row is detached and has no default values set, so every column holds DBNull;
            ''' qTempTrnID must get a non-null value before the row goes to AddspFOAAATrnProcessRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspFOAAATrnProcessRow() As spFOAAATrnProcessRow
                Return CType(Me.NewRow,spFOAAATrnProcessRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Used by every row creation on this table, so Rows holds only
                ' spFOAAATrnProcessRow objects and the casts in the event overrides succeed.
                Return New spFOAAATrnProcessRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spFOAAATrnProcessRow)
            End Function
            
            ''' <summary>
            ''' e.Action reports what caused the change, for example Add, Change, Commit or
            ''' Rollback, and is passed through unchanged to the typed handlers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spFOAAATrnProcessRowChangedEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnProcessRowChanged(Me, New spFOAAATrnProcessRowChangeEvent(CType(e.Row,spFOAAATrnProcessRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Running the base first lets handlers of the untyped RowChanging event act before
                ' the typed handlers do.
                MyBase.OnRowChanging(e)
                If (Not (Me.spFOAAATrnProcessRowChangingEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnProcessRowChanging(Me, New spFOAAATrnProcessRowChangeEvent(CType(e.Row,spFOAAATrnProcessRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spFOAAATrnProcessRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnProcessRowDeleted(Me, New spFOAAATrnProcessRowChangeEvent(CType(e.Row,spFOAAATrnProcessRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting fires before the row is marked deleted, and Deleted fires after, both
                ' for Delete and for removal through RemovespFOAAATrnProcessRow.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spFOAAATrnProcessRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnProcessRowDeleting(Me, New spFOAAATrnProcessRowChangeEvent(CType(e.Row,spFOAAATrnProcessRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespFOAAATrnProcessRow(ByVal row As spFOAAATrnProcessRow)
                ' Remove accepts the deletion at once, so the removed row leaves no Deleted change
                ' for a data adapter to save.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
