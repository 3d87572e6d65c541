' Defines part of a typed DataSet, DsProCshFo, and two of its typed tables: a bank-detail table
' with fund, currency and cash-flow columns, and a table of bank amounts per fund and GL code. A
' typed table builds its columns and constraints once in InitClass, and Clone and deserialization
' call InitVars to point the column fields at the columns the instance really holds. Rows are
' created through NewRow, which goes through NewRowFromBuilder, so each row is the typed row class
' and the casts in the add helpers and the event relays hold. The row events of the base DataTable
' are passed on as typed events carrying the typed row and its action. GetTypedTableSchema lets
' XML serialization describe the table by a small wrapper type and adds the DataSet's schema to
' the caller's schema set once.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        Partial Public Class sp_GenRCBankDetailDataTable
            Inherits TypedTableBase(Of sp_GenRCBankDetailRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base handlers have run, with the typed row and
            ''' the same DataRowAction the base event reported.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenRCBankDetailRowChanged As sp_GenRCBankDetailRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row is still in the table, so handlers can still
            ''' read its values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenRCBankDetailRowDeleting As sp_GenRCBankDetailRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the base table has handled the deletion.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenRCBankDetailRowDeleted As sp_GenRCBankDetailRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GenRCBankDetailRow(ByVal row As sp_GenRCBankDetailRow)
                ' Rows.Add checks the unique constraint on qFundCode, so a second row with the
                ' same fund code is refused and not added.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GenRCBankDetailRow(ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal PlaceFlag As Short, ByVal CreditLimit As Short, ByVal FundName As String, ByVal qCPCode As String, ByVal GLBankBalance As Decimal, ByVal Inflow As Decimal, ByVal Outflow As Decimal) As sp_GenRCBankDetailRow
                ' NewRow is routed through NewRowFromBuilder, which makes a typed row, so this
                ' cast succeeds.
                Dim rowsp_GenRCBankDetailRow As sp_GenRCBankDetailRow = CType(Me.NewRow,sp_GenRCBankDetailRow)
                ' ItemArray is positional, so this order must match the column order in InitClass:
                ' PlaceFlag is index 2 and Outflow index 8. Reordering columns without this array
                ' would put values in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qFundCode, qCurrencyCode, PlaceFlag, CreditLimit, FundName, qCPCode, GLBankBalance, Inflow, Outflow}
                rowsp_GenRCBankDetailRow.ItemArray = columnValuesArray
                ' Constraints are checked here, so with a duplicate qFundCode the call throws and
                ' the row is neither added nor returned.
                Me.Rows.Add(rowsp_GenRCBankDetailRow)
                Return rowsp_GenRCBankDetailRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into the instance made by CreateInstance;
                ' InitVars then binds this clone's column fields to its own columns, so typed
                ' access doesn't reach into the source table.
                Dim cln As sp_GenRCBankDetailDataTable = CType(MyBase.Clone,sp_GenRCBankDetailDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class is what makes the base Clone produce this type, which
                ' the cast in Clone depends on.
                Return New sp_GenRCBankDetailDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, so these strings must match the names in
                ' InitClass; a name the table lacks leaves its field as Nothing.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnPlaceFlag = MyBase.Columns("PlaceFlag")
                Me.columnCreditLimit = MyBase.Columns("CreditLimit")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnGLBankBalance = MyBase.Columns("GLBankBalance")
                Me.columnInflow = MyBase.Columns("Inflow")
                Me.columnOutflow = MyBase.Columns("Outflow")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column write as a child element when the table is
                ' saved as XML.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnPlaceFlag = New DataColumn("PlaceFlag", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPlaceFlag)
                Me.columnCreditLimit = New DataColumn("CreditLimit", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditLimit)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnGLBankBalance = New DataColumn("GLBankBalance", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGLBankBalance)
                Me.columnInflow = New DataColumn("Inflow", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnInflow)
                Me.columnOutflow = New DataColumn("Outflow", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOutflow)
                ' The constraint covers qFundCode alone and is not a primary key (the last
                ' argument is false), so duplicates are refused but null fund codes are not.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode}, false))
                ' Marks the column itself as unique, so its Unique property reports the same rule
                ' the constraint keeps.
                Me.columnqFundCode.Unique = true
                ' MaxLength is checked when a value is set: a 15-character fund code is accepted
                ' and a 16-character one is refused.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnFundName.MaxLength = 350
                Me.columnqCPCode.MaxLength = 20
                ' The three amount columns are read-only, so changing their values on a row the
                ' table holds raises an error instead of editing the amount.
                Me.columnGLBankBalance.ReadOnly = true
                Me.columnInflow.ReadOnly = true
                Me.columnOutflow.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GenRCBankDetailRow() As sp_GenRCBankDetailRow
                ' Returns a detached row holding the column defaults; the caller fills it and then
                ' passes it to Addsp_GenRCBankDetailRow.
                Return CType(Me.NewRow,sp_GenRCBankDetailRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this for every new row, so each row in Rows is a
                ' sp_GenRCBankDetailRow; the casts in the add helpers and event relays rely on it.
                Return New sp_GenRCBankDetailRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class this table holds.
                Return GetType(sp_GenRCBankDetailRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged subscribers see the change
                ' before the typed event. The null test only skips building the event object when
                ' no handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GenRCBankDetailRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GenRCBankDetailRowChanged(Me, New sp_GenRCBankDetailRowChangeEvent(CType(e.Row,sp_GenRCBankDetailRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same order as OnRowChanged: base handlers first, then the typed event if anyone
                ' is listening.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GenRCBankDetailRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GenRCBankDetailRowChanging(Me, New sp_GenRCBankDetailRowChangeEvent(CType(e.Row,sp_GenRCBankDetailRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GenRCBankDetailRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GenRCBankDetailRowDeleted(Me, New sp_GenRCBankDetailRowChangeEvent(CType(e.Row,sp_GenRCBankDetailRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs before the row leaves the table, so a handler that throws here stops the
                ' deletion.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GenRCBankDetailRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GenRCBankDetailRowDeleting(Me, New sp_GenRCBankDetailRowChangeEvent(CType(e.Row,sp_GenRCBankDetailRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenRCBankDetailRow(ByVal row As sp_GenRCBankDetailRow)
                ' Rows.Remove takes the row out of the collection at once, unlike marking it
                ' deleted, so no deleted row is kept for a later update to see.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Called by XML serialization because of the schema-provider attribute; it returns
                ' a wrapper type and makes sure the DataSet's schema is in xs.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A full DataSet instance is built only to read its namespace and its serializable
                ' schema.
                Dim ds As DsProCshFo = New DsProCshFo()
                ' First element of the sequence: any number (0 to unbounded) of elements from the
                ' XML Schema namespace, for an inline schema.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second element: one element from the DataSet diffgram namespace, which holds the
                ' row data; MaxOccurs keeps its default of 1.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed attributes record which namespace and which table type the wrapper
                ' describes.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GenRCBankDetailDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already has a schema with this target namespace is there a chance
                ' of a duplicate to look for.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the DataSet schema's bytes once; s2 is reused for each candidate
                    ' schema.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 first keeps bytes of an earlier candidate from running
                            ' into this one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first test; only same-sized schemas are
                            ' compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test and stop at the end of s1
                                ' or at the first difference. With two 1200-byte schemas that
                                ' differ at byte index 499, s1.Position ends at 500, not 1200, so
                                ' the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched, so the same
                                ' schema is already in xs and the type is returned without adding
                                ' it again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the loop returns early or
                        ' runs out of candidates.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no byte-identical schema was found, so
                ' the DataSet schema is added before returning.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetTBBankAmountForAutoCapBetweenFundDataTable
            Inherits TypedTableBase(Of sp_GetTBBankAmountForAutoCapBetweenFundRow)
            
            ''' <summary>
            ''' The column fields are set by InitClass for a new table and by InitVars after
            ''' deserialization; until then the column properties return Nothing.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnFundPrefix As DataColumn
            
            Private columnFG1 As DataColumn
            
            Private columnTBDate As DataColumn
            
            Private columnGLCode As DataColumn
            
            Private columnShortGL As DataColumn
            
            Private columnBankTotal As DataColumn
            
            Private columnFundCurrency As DataColumn
            
            Private columnPaymentEntityLoc As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnUPMultiClassType As DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is fixed here, and InitClass runs between BeginInit and EndInit
                ' so the column and constraint setup is applied as one initialization.
                Me.TableName = "sp_GetTBBankAmountForAutoCapBetweenFund"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' Copies table settings but no columns or rows. table.DataSet must not be Nothing,
                ' since the checks below read it.
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when the source table
                ' differs from its DataSet; otherwise this table keeps its own default.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names as strings.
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
                ' The base constructor restores the columns from the stream; InitVars then binds
                ' the column fields to them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' These properties hand out the table's DataColumn objects for building filters, sorts
            ''' and expressions by column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundPrefixColumn() As DataColumn
                Get
                    Return Me.columnFundPrefix
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FG1Column() As DataColumn
                Get
                    Return Me.columnFG1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBDateColumn() As DataColumn
                Get
                    Return Me.columnTBDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As DataColumn
                Get
                    Return Me.columnGLCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ShortGLColumn() As DataColumn
                Get
                    Return Me.columnShortGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankTotalColumn() As DataColumn
                Get
                    Return Me.columnBankTotal
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentEntityLocColumn() As DataColumn
                Get
                    Return Me.columnPaymentEntityLoc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UPMultiClassTypeColumn() As DataColumn
                Get
                    Return Me.columnUPMultiClassType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in Rows, including rows marked deleted; Browsable(false)
                    ' keeps it out of designer property lists.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetTBBankAmountForAutoCapBetweenFundRow
                Get
                    ' The index is zero-based and passed straight to Rows, which throws when it is
                    ' out of range; the cast assumes every row in the table is the typed row
                    ' class.
                    Return CType(Me.Rows(index),sp_GetTBBankAmountForAutoCapBetweenFundRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging, carrying the typed row and the row action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetTBBankAmountForAutoCapBetweenFundRowChanging As sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowChanged, carrying the typed row and the row action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetTBBankAmountForAutoCapBetweenFundRowChanged As sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
