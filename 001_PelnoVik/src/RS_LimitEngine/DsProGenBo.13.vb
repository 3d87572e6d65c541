' Defines part of a typed DataSet: a ten-column table of account movement details (GL code, key-in
' user and date, transaction date and ID, fund code, debit and credit amounts, a sum and a
' description) and the opening members of a second typed table,
' pLorvoVexDailyTrialBalanceMstSelectByCashFlag. InitClass builds the columns and their length
' limits, and InitVars rebinds the column fields by name whenever the base class has produced the
' columns itself, as Clone does. Row creation goes through NewRowFromBuilder, so every row is the
' typed row class and the casts in the accessors succeed. The row-event overrides rewrap base
' events as typed events. GetTypedTableSchema supplies the XML schema for serialization and adds
' the dataset schema to the caller's set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class sp_AccMovementDtlDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_AccMovementDtlRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field set by InitClass or InitVars, so it stays Nothing until
                    ' one of them has run on this instance.
                    Return Me.columnFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountDRColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmountDR
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountCRColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmountCR
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SumDBCRColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSumDBCR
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Mirrors Rows.Count; Browsable(false) keeps it out of designer property
                    ' grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_AccMovementDtlRow
                Get
                    ' Index 0 is the first row in collection order; an index outside 0 to Count-1
                    ' makes the row collection throw IndexOutOfRangeException before the cast
                    ' runs.
                    Return CType(Me.Rows(index),sp_AccMovementDtlRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_AccMovementDtlRow(ByVal row As sp_AccMovementDtlRow)
                ' The row must come from this table's NewRow and must not already be attached; the
                ' row collection raises ArgumentException for a row that belongs to another table
                ' or is already added.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_AccMovementDtlRow(ByVal GLCode As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal TrnDate As Date, ByVal TranID As String, ByVal FundCode As String, ByVal AmountDR As Double, ByVal AmountCR As Double, ByVal SumDBCR As Double, ByVal Description As String) As sp_AccMovementDtlRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail;
                ' the row is detached until the Add below.
                Dim rowsp_AccMovementDtlRow As sp_AccMovementDtlRow = CType(Me.NewRow,sp_AccMovementDtlRow)
                ' Values are positional and must follow the column order built in InitClass:
                ' GLCode at 0, KeyInBy 1, KeyInDate 2, TrnDate 3, TranID 4, FundCode 5, AmountDR
                ' 6, AmountCR 7, SumDBCR 8, Description 9.
                Dim columnValuesArray() As Object = New Object() {GLCode, KeyInBy, KeyInDate, TrnDate, TranID, FundCode, AmountDR, AmountCR, SumDBCR, Description}
                ' ItemArray assigns by position and enforces each column's type and MaxLength, so
                ' a 31-character GLCode is rejected here and the table is left unchanged.
                rowsp_AccMovementDtlRow.ItemArray = columnValuesArray
                ' Adding raises the RowChanging and RowChanged overrides below with the Add action
                ' before the row is returned.
                Me.Rows.Add(rowsp_AccMovementDtlRow)
                Return rowsp_AccMovementDtlRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the copy through CreateInstance and copies only the
                ' column schema, so the copy's column fields are still unset and InitVars must
                ' bind them by name before the clone is handed out.
                Dim cln As sp_AccMovementDtlDataTable = CType(MyBase.Clone,sp_AccMovementDtlDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this when copying or cloning, so copies keep this typed
                ' class instead of a plain DataTable.
                Return New sp_AccMovementDtlDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookups are by column name; if a column with that name is absent, the collection
                ' returns Nothing and the matching property returns Nothing as well.
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnTrnDate = MyBase.Columns("TrnDate")
                Me.columnTranID = MyBase.Columns("TranID")
                Me.columnFundCode = MyBase.Columns("FundCode")
                Me.columnAmountDR = MyBase.Columns("AmountDR")
                Me.columnAmountCR = MyBase.Columns("AmountCR")
                Me.columnSumDBCR = MyBase.Columns("SumDBCR")
                Me.columnDescription = MyBase.Columns("Description")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element writes each value as a child element when the table is
                ' serialized to XML; the order of the Add calls fixes the positions used by the
                ' ten-value Add overload.
                Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnTrnDate = New Global.System.Data.DataColumn("TrnDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDate)
                Me.columnTranID = New Global.System.Data.DataColumn("TranID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranID)
                Me.columnFundCode = New Global.System.Data.DataColumn("FundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCode)
                Me.columnAmountDR = New Global.System.Data.DataColumn("AmountDR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmountDR)
                Me.columnAmountCR = New Global.System.Data.DataColumn("AmountCR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmountCR)
                Me.columnSumDBCR = New Global.System.Data.DataColumn("SumDBCR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSumDBCR)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                ' String limits: GLCode 30, KeyInBy 19 and FundCode 15 characters; a longer value
                ' is refused when it is assigned.
                Me.columnGLCode.MaxLength = 30
                Me.columnKeyInBy.MaxLength = 19
                ' Integer.MaxValue is the largest limit a column can hold, so TranID and
                ' Description are in effect unbounded.
                Me.columnTranID.MaxLength = 2147483647
                Me.columnFundCode.MaxLength = 15
                ' With ReadOnly set, changing Description on a row that already belongs to the
                ' table raises ReadOnlyException; the value has to be supplied before the row is
                ' added.
                Me.columnDescription.ReadOnly = true
                Me.columnDescription.MaxLength = 2147483647
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_AccMovementDtlRow() As sp_AccMovementDtlRow
                ' Returns a detached typed row with the columns' default values; it joins the
                ' table only when passed to Addsp_AccMovementDtlRow.
                Return CType(Me.NewRow,sp_AccMovementDtlRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow and loading paths call this hook, so every row object in this table is
                ' the typed row class.
                Return New sp_AccMovementDtlRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row class to use when it creates typed row arrays.
                Return GetType(sp_AccMovementDtlRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The base handler runs first; the check skips building the typed event arguments
                ' when no handler is attached, and the row is cast because every row here is
                ' typed.
                If (Not (Me.sp_AccMovementDtlRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_AccMovementDtlRowChanged(Me, New sp_AccMovementDtlRowChangeEvent(CType(e.Row,sp_AccMovementDtlRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Changing events fire before the change is committed, so handlers see the
                ' proposed action while the row is still in its previous state.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_AccMovementDtlRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_AccMovementDtlRowChanging(Me, New sp_AccMovementDtlRowChangeEvent(CType(e.Row,sp_AccMovementDtlRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleted fires after the row has been marked deleted, so most of its current
                ' values can no longer be read through the typed accessors.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_AccMovementDtlRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_AccMovementDtlRowDeleted(Me, New sp_AccMovementDtlRowChangeEvent(CType(e.Row,sp_AccMovementDtlRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting fires while the row's values are still readable, which makes it the
                ' point for handlers that need the data being removed.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_AccMovementDtlRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_AccMovementDtlRowDeleting(Me, New sp_AccMovementDtlRowChangeEvent(CType(e.Row,sp_AccMovementDtlRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_AccMovementDtlRow(ByVal row As sp_AccMovementDtlRow)
                ' Remove detaches the row from the collection outright instead of only marking it
                ' deleted, so no deleted-row entry remains for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that XML serialization uses for this table, then makes
                ' sure the full dataset schema is present in the caller's schema set.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' The dataset instance is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' A minimum of 0 and a maximum of Decimal.MaxValue make this wildcard optional and
                ' unbounded, so any number of XML Schema elements may precede the data.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard is required at least once, since the table's data travels
                ' in diffgram form after the inline schema.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attribute values carry the dataset namespace and the table's type name, so
                ' a reader can match the serialized data to this typed table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_AccMovementDtlDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Before adding, each schema already registered under the same target namespace is
                ' checked byte for byte against this one, so the same schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate is written once to s1; each existing schema is rewritten
                        ' into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the previous candidate's bytes so that lengths
                            ' and contents refer only to the current schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are required before comparing contents; two schemas of
                            ' 500 and 501 bytes skip the byte loop entirely.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The position test comes first so the loop never reads past the
                                ' end; both streams advance by one byte on each ReadByte, and the
                                ' loop stops at the first mismatch.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a full match leaves s1 at its end: with two 500-byte
                                ' schemas differing at byte 37, the loop exits with the position
                                ' at 38, not 500, and the search goes on.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return when a match is found.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema shares the namespace or none matched byte for byte; the
                ' type is returned in both cases.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are built, so the schema carries the
                ' name from the start.
                Me.TableName = "pLorvoVexDailyTrialBalanceMstSelectByCashFlag"
                ' BeginInit and EndInit bracket InitClass so the column setup is applied as one
                ' initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' Copies table-level settings from another table; the table passed in must belong
                ' to a DataSet, since its CaseSensitive, Locale and Namespace are read from there.
                Me.TableName = table.TableName
                ' Settings are copied only when the source table overrides its dataset's value, so
                ' a table that inherited the dataset setting keeps inheriting it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, such as comparing two culture
                ' identifiers, rather than by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison against the
                ' dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from the serialized data first; InitVars
                ' has to run after it, because only then do the columns it binds exist.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Row count of this table, kept out of designer property grids just as the
                    ' Count of the first table is.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
                Get
                    ' Typed indexer; an out-of-range index throws from the row collection before
                    ' the cast to the typed row is attempted.
                    Return CType(Me.Rows(index),pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed event for pending row changes in this table, using the table-specific handler
            ''' delegate.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChanging As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart to the changing event, for row changes that have been committed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChanged As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
