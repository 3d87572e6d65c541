' Defines two typed tables nested in the DsProCshFo DataSet: one holding a fund code and a
' cash-available amount per row, the other exposing fund, currency, flag, credit-limit, balance
' and flow columns. Columns are created once by InitClass and cached in fields, and InitVars
' rebinds those fields by name after cloning or deserialization so the typed accessors point at
' the table's real columns. Rows are made through NewRow, which calls NewRowFromBuilder, so every
' row is the typed row class and the typed casts hold. Base row-change hooks run first and then
' forward to typed events, and GetTypedTableSchema supplies the XML schema used when a table is
' serialized on its own.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CapitalService
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' The XmlSchemaProvider attribute makes XML serialization call the shared
        ''' GetTypedTableSchema for this type's schema instead of inferring one from its public
        ''' members.
        ''' </summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_GenRCSODCashAvailableDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenRCSODCashAvailableRow)
            
            ''' <summary>
            ''' Cached reference to the qFundCode column. InitClass sets it when the table builds
            ''' its own columns, and InitVars sets it again by name lookup; it stays Nothing on a
            ''' table built from another table until InitVars runs.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Cached reference to the CashAvailable column, bound the same way as the qFundCode
            ''' field and read back through CashAvailableColumn.
            ''' </summary>
            Private columnCashAvailable As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The base constructor leaves the table with no columns, so this one names the
                ' table and then builds its columns.
                MyBase.New
                Me.TableName = "sp_GenRCSODCashAvailable"
                ' InitClass runs between BeginInit and EndInit, so the table treats the column
                ' setup as one initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Builds an empty table shaped after another table's settings; no columns are
                ' created and InitVars is not called, so the column fields remain Nothing here.
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only where the source differs
                ' from its DataSet, so settings the source merely inherited stay inherited on this
                ' table. The source must belong to a DataSet, because table.DataSet is
                ' dereferenced on each of these lines.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, which compares culture names rather
                ' than object identity.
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
                ' The base constructor restores columns and rows from the serialized data, but the
                ' cached column fields are not part of that state, so InitVars has to rebind them
                ' by name afterwards.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashAvailableColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCashAvailable
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Mirrors Rows.Count, so it includes rows marked Deleted that have not yet
                    ' been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenRCSODCashAvailableRow
                Get
                    ' Indexes the underlying row collection; an index outside zero to Count minus
                    ' one fails there. The cast works because every row in this table is created
                    ' by NewRowFromBuilder.
                    Return CType(Me.Rows(index),sp_GenRCSODCashAvailableRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenRCSODCashAvailableRowChanging As sp_GenRCSODCashAvailableRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenRCSODCashAvailableRowChanged As sp_GenRCSODCashAvailableRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenRCSODCashAvailableRowDeleting As sp_GenRCSODCashAvailableRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenRCSODCashAvailableRowDeleted As sp_GenRCSODCashAvailableRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GenRCSODCashAvailableRow(ByVal row As sp_GenRCSODCashAvailableRow)
                ' Adds a row that the caller has already filled. It must come from this table's
                ' NewRow and must not already belong to a table, or Rows.Add rejects it.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GenRCSODCashAvailableRow(ByVal qFundCode As String, ByVal CashAvailable As Decimal) As sp_GenRCSODCashAvailableRow
                ' NewRow goes through NewRowFromBuilder, so the result is already the typed row
                ' and the cast cannot fail.
                Dim rowsp_GenRCSODCashAvailableRow As sp_GenRCSODCashAvailableRow = CType(Me.NewRow,sp_GenRCSODCashAvailableRow)
                ' The array order must match column order, qFundCode first and CashAvailable
                ' second, because ItemArray assigns values by position. A code longer than 15
                ' characters is rejected by the column's MaxLength.
                Dim columnValuesArray() As Object = New Object() {qFundCode, CashAvailable}
                ' The values are set while the row is still detached. CashAvailable is a read-only
                ' column, and setting it on a row that already belongs to the table would be
                ' refused.
                rowsp_GenRCSODCashAvailableRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GenRCSODCashAvailableRow)
                Return rowsp_GenRCSODCashAvailableRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance, so the result is this
                ' typed class and the cast holds.
                Dim cln As sp_GenRCSODCashAvailableDataTable = CType(MyBase.Clone,sp_GenRCSODCashAvailableDataTable)
                ' The clone's cached fields must be rebound to the clone's own columns; without
                ' this they would keep the values they had before cloning.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Called by the base class whenever it needs a fresh table of the same kind, for
                ' example during Clone, so copies keep the typed class.
                Return New sp_GenRCSODCashAvailableDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks the columns up by name. If a name is missing from the collection, the
                ' lookup returns Nothing and the matching typed accessor then yields Nothing.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnCashAvailable = MyBase.Columns("CashAvailable")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Both columns map to XML elements and have no expression, so their values are
                ' stored rather than computed.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnCashAvailable = New Global.System.Data.DataColumn("CashAvailable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashAvailable)
                ' Limits qFundCode to 15 characters; a longer string fails when it is assigned to
                ' a row.
                Me.columnqFundCode.MaxLength = 15
                ' Once a row belongs to the table, its CashAvailable value cannot be changed, so
                ' that value has to be set before the row is added.
                Me.columnCashAvailable.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GenRCSODCashAvailableRow() As sp_GenRCSODCashAvailableRow
                ' Returns a detached typed row. It joins the table only when it is passed to
                ' Addsp_GenRCSODCashAvailableRow or Rows.Add.
                Return CType(Me.NewRow,sp_GenRCSODCashAvailableRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' DataTable.NewRow calls this override, so every row this table creates is the
                ' typed row class.
                Return New sp_GenRCSODCashAvailableRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type to use when it builds typed row arrays, for
                ' example for Select results.
                Return GetType(sp_GenRCSODCashAvailableRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base hook runs first, so handlers of the plain RowChanged event are called
                ' before the typed event is raised.
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when at least one handler is attached, which also
                ' skips creating its event-args object when no one is listening.
                If (Not (Me.sp_GenRCSODCashAvailableRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GenRCSODCashAvailableRowChanged(Me, New sp_GenRCSODCashAvailableRowChangeEvent(CType(e.Row,sp_GenRCSODCashAvailableRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Called before a row change is committed. A handler that throws here stops the
                ' change, and the base hook has already run by then.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GenRCSODCashAvailableRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GenRCSODCashAvailableRowChanging(Me, New sp_GenRCSODCashAvailableRowChangeEvent(CType(e.Row,sp_GenRCSODCashAvailableRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row passed on is already marked Deleted, so reading its current values in a
                ' handler fails; handlers can still read its original version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GenRCSODCashAvailableRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GenRCSODCashAvailableRowDeleted(Me, New sp_GenRCSODCashAvailableRowChangeEvent(CType(e.Row,sp_GenRCSODCashAvailableRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the row is marked Deleted, so its current values are still
                ' readable in a handler.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GenRCSODCashAvailableRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GenRCSODCashAvailableRowDeleting(Me, New sp_GenRCSODCashAvailableRowChangeEvent(CType(e.Row,sp_GenRCSODCashAvailableRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenRCSODCashAvailableRow(ByVal row As sp_GenRCSODCashAvailableRow)
                ' Rows.Remove drops the row from the collection at once instead of marking it
                ' Deleted, so no pending deletion is left for later processing.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Describes the table as a sequence that allows any number of XML Schema elements,
                ' followed by at least one element from the diffgram namespace.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProCshFo instance supplies the DataSet namespace and the full
                ' DataSet schema.
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' Zero to unbounded occurrences of schema elements, with lax processing, so the
                ' content is validated only where a matching schema is known.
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
                ' Fixed attributes record the DataSet namespace and the table type name on the
                ' schema type, so a reader can tie the XML back to this typed table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GenRCSODCashAvailableDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole DataSet schema is registered, not just this table's part, because the
                ' table type is defined inside it.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already holds schemas for the same target namespace is a
                ' comparison needed, to avoid adding a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, and each existing schema
                        ' for that namespace is serialized into s2 for a byte comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from a longer earlier
                            ' schema from lingering and distorting the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths are skipped without reading them. Equal
                            ' lengths lead to a byte scan from the start of both streams.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per pass while their bytes agree.
                                ' For example, with four bytes and a difference in the second, s1
                                ' stops at position 2, which is not its length, so the search
                                ' moves to the next schema.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match, so the existing
                                ' schema is kept and the new one is not added again.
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
                ' Reached when no schema for the namespace exists or none compared equal, so the
                ' DataSet schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GenRCBankDetailDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenRCBankDetailRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' As in the other table, the base constructor is followed by naming the table and
                ' building its columns inside a BeginInit and EndInit pair.
                MyBase.New
                Me.TableName = "sp_GenRCBankDetail"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies table-level settings from another table, but only where they differ from
                ' that table's DataSet. The source must belong to a DataSet, and no columns are
                ' created, so the column fields stay Nothing until InitVars runs.
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, which means by culture name.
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
                ' The base constructor restores the serialized columns and rows, and InitVars then
                ' binds the cached column fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached column field, which is Nothing if it has not been bound
                    ' by InitClass or InitVars.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' The value comes from the same cached field binding, so it is valid only
                    ' after column initialization or InitVars.
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PlaceFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached PlaceFlag column; it reflects whatever InitVars or
                    ' InitClass last assigned.
                    Return Me.columnPlaceFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditLimitColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached CreditLimit column reference, useful for building
                    ' expressions or reading column settings without a name lookup.
                    Return Me.columnCreditLimit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached FundName column, bound by the same initialization paths
                    ' as the other columns.
                    Return Me.columnFundName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached qCPCode column, bound the same way as the other column
                    ' fields.
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLBankBalanceColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached GLBankBalance column through the shared field binding.
                    Return Me.columnGLBankBalance
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InflowColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached Inflow column; like the others, it depends on the fields
                    ' being bound after clone or deserialization.
                    Return Me.columnInflow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OutflowColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached Outflow column from the same binding.
                    Return Me.columnOutflow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked Deleted that have
                    ' not been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenRCBankDetailRow
                Get
                    ' Indexes the underlying rows and casts to the typed row; an out-of-range
                    ' index fails in the row collection.
                    Return CType(Me.Rows(index),sp_GenRCBankDetailRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed event for changes about to be made to a row; handlers receive the typed row
            ''' and the change action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenRCBankDetailRowChanging As sp_GenRCBankDetailRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
