' Defines typed DataTable classes nested in the DsProGenBo dataset. Each builds on
' System.Data.TypedTableBase, so rows come back as their own row class rather than as plain
' DataRow. The constructors name the table and run InitClass between BeginInit and EndInit. The
' serialization constructor and Clone call InitVars so the column fields match the columns the
' base class rebuilt. Rows are created through NewRow, which the base class routes to
' NewRowFromBuilder, and row notifications reach the base DataTable handlers before the typed
' events. GetTypedTableSchema describes the table for XML serialization and adds the dataset
' schema to the caller's set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class spUpdateTrnDefLCDNCDMatDateDataTable
            Inherits System.Data.TypedTableBase(Of spUpdateTrnDefLCDNCDMatDateRow)
            
            ''' <summary>
            ''' Parameterless constructor: sets the table name, then runs InitClass inside
            ''' BeginInit/EndInit so column setup is applied as one initialization batch; InitClass
            ''' is empty here, so the table starts with no columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spUpdateTrnDefLCDNCDMatDate"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a typed table from an existing untyped one, copying its settings but not its
            ''' rows or columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' differs from its own dataset; matching values stay unset so this table keeps
                ' following the dataset it is placed in. Locales are compared by their string
                ' names.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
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
            ''' Deserialization constructor: the base restores the table from info, then InitVars
            ''' rebinds the typed column fields to the restored columns; for this table InitVars has
            ''' nothing to bind.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Mirrors Rows.Count; Browsable(false) keeps it out of designer property grids.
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
            ''' The cast holds because rows this table creates come from NewRowFromBuilder as the
            ''' typed class; an index outside 0 to Count-1 throws from Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spUpdateTrnDefLCDNCDMatDateRow
                Get
                    Return CType(Me.Rows(index),spUpdateTrnDefLCDNCDMatDateRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of DataTable's RowChanging, RowChanged, RowDeleting and
            ''' RowDeleted, raised by the On... overrides below after the base events have fired.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateTrnDefLCDNCDMatDateRowChanging As spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateTrnDefLCDNCDMatDateRowChanged As spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateTrnDefLCDNCDMatDateRowDeleting As spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateTrnDefLCDNCDMatDateRowDeleted As spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler
            
            ''' <summary>
            ''' Appends an existing row; it must have been made by this table's
            ''' NewspUpdateTrnDefLCDNCDMatDateRow, since Rows.Add rejects a row that belongs to
            ''' another table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspUpdateTrnDefLCDNCDMatDateRow(ByVal row As spUpdateTrnDefLCDNCDMatDateRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and appends a row in one call and returns it for further edits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspUpdateTrnDefLCDNCDMatDateRow() As spUpdateTrnDefLCDNCDMatDateRow
                Dim rowspUpdateTrnDefLCDNCDMatDateRow As spUpdateTrnDefLCDNCDMatDateRow = CType(Me.NewRow,spUpdateTrnDefLCDNCDMatDateRow)
                ' The table defines no columns, so the value array is empty and assigning it to
                ' ItemArray changes no values.
                Dim columnValuesArray() As Object = New Object() {}
                rowspUpdateTrnDefLCDNCDMatDateRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspUpdateTrnDefLCDNCDMatDateRow)
                Return rowspUpdateTrnDefLCDNCDMatDateRow
            End Function
            
            ''' <summary>
            ''' The base Clone creates the copy through CreateInstance, so the cast to this type
            ''' succeeds; InitVars then points the copy's column fields at its own columns instead
            ''' of the source table's.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As spUpdateTrnDefLCDNCDMatDateDataTable = CType(MyBase.Clone,spUpdateTrnDefLCDNCDMatDateDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this when it needs a blank table of the same type, as Clone
            ''' does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New spUpdateTrnDefLCDNCDMatDateDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the column fields to the table's columns after they exist; this table has no
            ''' columns, so there is nothing to bind.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Defines the table's columns; empty because this table has none.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that stays outside Rows until it is passed to
            ''' AddspUpdateTrnDefLCDNCDMatDateRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspUpdateTrnDefLCDNCDMatDateRow() As spUpdateTrnDefLCDNCDMatDateRow
                Return CType(Me.NewRow,spUpdateTrnDefLCDNCDMatDateRow)
            End Function
            
            ''' <summary>
            ''' NewRow delegates here, which is what makes each row created by this table the typed
            ''' row class that Item and the events cast to.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New spUpdateTrnDefLCDNCDMatDateRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table holds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spUpdateTrnDefLCDNCDMatDateRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first so ordinary DataTable.RowChanged subscribers are
            ''' notified; the typed event fires next. The test on the event's hidden backing field
            ''' skips building the event args when nobody has subscribed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spUpdateTrnDefLCDNCDMatDateRowChangedEvent) Is Nothing) Then
                    RaiseEvent spUpdateTrnDefLCDNCDMatDateRowChanged(Me, New spUpdateTrnDefLCDNCDMatDateRowChangeEvent(CType(e.Row,spUpdateTrnDefLCDNCDMatDateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged, for the notification raised before a change is
            ''' applied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spUpdateTrnDefLCDNCDMatDateRowChangingEvent) Is Nothing) Then
                    RaiseEvent spUpdateTrnDefLCDNCDMatDateRowChanging(Me, New spUpdateTrnDefLCDNCDMatDateRowChangeEvent(CType(e.Row,spUpdateTrnDefLCDNCDMatDateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after the row is marked deleted, so a typed handler that reads the row's
            ''' current values gets DeletedRowInaccessibleException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spUpdateTrnDefLCDNCDMatDateRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spUpdateTrnDefLCDNCDMatDateRowDeleted(Me, New spUpdateTrnDefLCDNCDMatDateRowChangeEvent(CType(e.Row,spUpdateTrnDefLCDNCDMatDateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while the row's values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spUpdateTrnDefLCDNCDMatDateRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spUpdateTrnDefLCDNCDMatDateRowDeleting(Me, New spUpdateTrnDefLCDNCDMatDateRowChangeEvent(CType(e.Row,spUpdateTrnDefLCDNCDMatDateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ''' no deletion is kept for a later update.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespUpdateTrnDefLCDNCDMatDateRow(ByVal row As spUpdateTrnDefLCDNCDMatDateRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table for serialization and, as a
            ''' side effect, adds the dataset schema to xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo supplies the namespace and the full dataset schema used
                ' below.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' First particle: zero to unbounded elements from the XML Schema namespace,
                ' validated laxly, which leaves room for an inline schema.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second particle: at least one element from the diffgram namespace; MaxOccurs
                ' keeps its default of 1.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes tie the type to the dataset's namespace and to this table's
                ' class name.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spUpdateTrnDefLCDNCDMatDateDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for the same target namespace, each one is written
                ' out and compared byte for byte with the dataset schema, so an identical schema
                ' is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate so bytes from a longer earlier
                            ' schema cannot remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only schemas of equal length can match, so the byte loop is skipped
                            ' for all others.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams while their bytes agree. With two 5-byte
                                ' streams that differ at the third byte, the loop stops at
                                ' Position 3, short of Length 5, and that candidate is rejected.
                                ' Reaching Length means every byte matched.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' An identical schema is already present, so the type is returned
                                ' without adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed whether the loop returns early, finishes or
                        ' throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No identical schema was found, or xs had none for this namespace, so the dataset
                ' schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_BoHoldingCheckDataTable
            Inherits System.Data.TypedTableBase(Of sp_BoHoldingCheckRow)
            
            ''' <summary>
            ''' These fields hold the DataColumn objects exposed by the matching ...Column
            ''' properties below, so callers can reach a column without looking it up by name.
            ''' </summary>
            Private columnFundCode As System.Data.DataColumn
            
            Private columnBFUnitFaceValue As System.Data.DataColumn
            
            Private columnCurUnitFaceValue As System.Data.DataColumn
            
            Private columnTranUnitFaceValue As System.Data.DataColumn
            
            Private columnBFCost As System.Data.DataColumn
            
            Private columnCurCost As System.Data.DataColumn
            
            Private columnTranCost As System.Data.DataColumn
            
            Private columnCheck As System.Data.DataColumn
            
            ''' <summary>
            ''' Parameterless constructor: sets the table name sp_BoHoldingCheck and runs InitClass
            ''' between BeginInit and EndInit, in the same order as the first table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_BoHoldingCheck"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an untyped table by the same rules as the first table:
            ''' CaseSensitive, Locale and Namespace only where they differ from the source's
            ''' dataset, and Prefix and MinimumCapacity always.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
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
            
            ''' <summary>
            ''' Deserialization constructor: the base restores the table from info, then InitVars is
            ''' called, as in the first table's equivalent.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column accessor returns its stored field directly, so it can index a row, for
            ''' example row(table.FundCodeColumn), without a lookup by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFUnitFaceValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBFUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurUnitFaceValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCurUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranUnitFaceValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTranUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFCostColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBFCost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurCostColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCurCost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranCostColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTranCost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCheck
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count and is hidden from designer property grids.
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
            ''' The cast relies on this table's rows being of the typed row class; an index out of
            ''' range throws from Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_BoHoldingCheckRow
                Get
                    Return CType(Me.Rows(index),sp_BoHoldingCheckRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of DataTable.RowChanging for this table's rows.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoHoldingCheckRowChanging As sp_BoHoldingCheckRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
