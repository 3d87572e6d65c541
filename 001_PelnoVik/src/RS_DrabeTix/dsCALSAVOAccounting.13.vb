' Two strongly typed tables nested in the dsCALSAVOAccounting DataSet are defined here:
' spAutoWrapFeeSetOffDataTable, which holds a single read-only Date column MinRollDate, and
' LorvoVexWrapFeeAccrualHstDataTable, whose columns are reached through cached column properties.
' Rows enter a table through NewRow, which routes through NewRowFromBuilder so every row is the
' typed row class, and the base row events are then re-raised as typed events after the base
' handling. GetTypedTableSchema describes a table for XML serialization and adds the DataSet's
' schema to the caller's schema set only when no byte-identical copy is already registered under
' the same target namespace. Constructors bracket column setup in BeginInit/EndInit, and Clone or
' deserialization call InitVars afterwards so the column fields point at the columns the new table
' actually holds.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spAutoWrapFeeSetOffDataTable
            Inherits Global.System.Data.TypedTableBase(Of spAutoWrapFeeSetOffRow)
            
            '''<summary>
            '''Occurs when a row of a spAutoWrapFeeSetOff is deleted.
            '''</summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spAutoWrapFeeSetOffRowDeleted As spAutoWrapFeeSetOffRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a typed row that was created by this table, normally through
            ''' NewspAutoWrapFeeSetOffRow. DataRowCollection.Add rejects a row that already belongs
            ''' to a table, including this one, so each row can be added only once.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspAutoWrapFeeSetOffRow(ByVal row As spAutoWrapFeeSetOffRow)
                ' Adding the row fires RowChanging and RowChanged, which reach the OnRowChanging
                ' and OnRowChanged overrides below and are re-raised there as the typed events.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call. The caller supplies only MinRollDate
            ''' because it is the table's only column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspAutoWrapFeeSetOffRow(ByVal MinRollDate As Date) As spAutoWrapFeeSetOffRow
                ' The CType cast cannot fail because NewRow obtains its row from
                ' NewRowFromBuilder, which always returns a spAutoWrapFeeSetOffRow.
                Dim rowspAutoWrapFeeSetOffRow As spAutoWrapFeeSetOffRow = CType(Me.NewRow,spAutoWrapFeeSetOffRow)
                ' ItemArray is positional, so element 0 goes into the first column, MinRollDate.
                ' Adding a column to InitClass would shift this mapping, and this array would then
                ' need a matching entry in the same position.
                Dim columnValuesArray() As Object = New Object() {MinRollDate}
                rowspAutoWrapFeeSetOffRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspAutoWrapFeeSetOffRow)
                ' The row that is returned is already attached to the table, with RowState Added.
                Return rowspAutoWrapFeeSetOffRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but not the rows, and it builds the new table
            ''' through CreateInstance. The copy is therefore a spAutoWrapFeeSetOffDataTable, but
            ''' its column field has not been set yet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spAutoWrapFeeSetOffDataTable = CType(MyBase.Clone,spAutoWrapFeeSetOffDataTable)
                ' Without this step the clone's columnMinRollDate would stay Nothing, because only
                ' InitClass or InitVars assign it. Rebinding by name makes the field point at the
                ' clone's own column rather than the original table's.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Clone and Copy in the base class call this factory, and it ensures they produce this
            ''' typed table instead of a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spAutoWrapFeeSetOffDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds the column field to the column that already exists in the collection, looked
            ''' up by name. If no column has that name, the name indexer returns Nothing and the
            ''' field becomes Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The string has to match the name used in InitClass exactly, or the field ends up
                ' empty after a Clone.
                Me.columnMinRollDate = MyBase.Columns("MinRollDate")
            End Sub
            
            ''' <summary>
            ''' Builds the schema for a new table. It creates the column and adds it to the
            ''' collection, so it is meant for freshly constructed tables and not for tables whose
            ''' columns were copied from elsewhere.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element writes the value as a child element when the table is
                ' serialized to XML. Passing Nothing as the expression makes this an ordinary
                ' stored column rather than a computed one.
                Me.columnMinRollDate = New Global.System.Data.DataColumn("MinRollDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinRollDate)
                ' Because the column is read-only, edits to MinRollDate on rows already in the
                ' table raise ReadOnlyException. The value is therefore normally set only when the
                ' row is created.
                Me.columnMinRollDate.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that carries the table's schema. The row is not part of Rows
            ''' until it is passed to AddspAutoWrapFeeSetOffRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspAutoWrapFeeSetOffRow() As spAutoWrapFeeSetOffRow
                Return CType(Me.NewRow,spAutoWrapFeeSetOffRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this hook whenever it needs a row object. Returning the typed row
            ''' here is what makes the CType casts in this class safe.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spAutoWrapFeeSetOffRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, so that row arrays built by the table
            ''' use this element type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spAutoWrapFeeSetOffRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so plain RowChanged subscribers are notified before the
            ''' typed event. Testing the backing delegate for Nothing avoids building event
            ''' arguments when the typed event has no listeners.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spAutoWrapFeeSetOffRowChangedEvent) Is Nothing) Then
                    ' e.Action is passed through unchanged, so subscribers can tell an Add from a
                    ' Change or a Commit. e.Row is cast because every row in this table is a
                    ' spAutoWrapFeeSetOffRow.
                    RaiseEvent spAutoWrapFeeSetOffRowChanged(Me, New spAutoWrapFeeSetOffRowChangeEvent(CType(e.Row,spAutoWrapFeeSetOffRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' RowChanging is raised before the change is committed, and an exception thrown by a
            ''' handler here stops the change. The typed event is raised only after the base
            ''' handlers have run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spAutoWrapFeeSetOffRowChangingEvent) Is Nothing) Then
                    RaiseEvent spAutoWrapFeeSetOffRowChanging(Me, New spAutoWrapFeeSetOffRowChangeEvent(CType(e.Row,spAutoWrapFeeSetOffRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after a row has been deleted. By then the row is in the Deleted state, so
            ''' reading its current values throws, and handlers should read the Original version
            ''' instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spAutoWrapFeeSetOffRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spAutoWrapFeeSetOffRowDeleted(Me, New spAutoWrapFeeSetOffRowChangeEvent(CType(e.Row,spAutoWrapFeeSetOffRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a deletion is carried out, so handlers can still read the row's current
            ''' values at this point.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spAutoWrapFeeSetOffRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spAutoWrapFeeSetOffRowDeleting(Me, New spAutoWrapFeeSetOffRowChangeEvent(CType(e.Row,spAutoWrapFeeSetOffRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection completely rather than marking it
            ''' Deleted, so no change is kept for a later update. Remove throws if the row is not in
            ''' this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespAutoWrapFeeSetOffRow(ByVal row As spAutoWrapFeeSetOffRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type used when this table is serialized on its own. The type's
            ''' sequence accepts any elements from the XML Schema namespace, followed by at least
            ''' one element from the diffgram namespace. It also makes sure the caller's schema set
            ''' contains the DataSet's schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet is created here only to read its Namespace and its serializable
                ' schema, and it is not returned.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue makes this wildcard
                ' optional and unbounded. The inline schema may therefore be absent or may appear
                ' many times.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 together with the default MaxOccurs of 1 requires exactly one
                ' diffgram element, which carries the table's data.
                any2.MinOccurs = New Decimal(1)
                ' Lax processing validates the wildcard content only when a matching schema is
                ' available and otherwise accepts it without checking.
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Both attributes use fixed values, so a reader can match the serialized content
                ' to this DataSet's namespace and to the table type named on the next attribute.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spAutoWrapFeeSetOffDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison runs only when the set already holds at least one schema with the
                ' same target namespace. Otherwise the DataSet schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet's own schema is serialized once into s1, and each registered
                        ' candidate is then written into s2 so the two can be compared.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate is written, so no bytes from
                            ' the previous candidate remain in the stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte length cannot be identical, so only
                            ' candidates with the same length go on to the byte comparison.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound after writing, so the comparison starts
                                ' from their first byte.
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Returning here leaves xs unchanged, so the same schema is not
                                ' added a second time for the same namespace.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every path, including
                        ' the early Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when the namespace was absent or no candidate matched, and it
                ' adds the DataSet schema. The type is returned in both cases.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexWrapFeeAccrualHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexWrapFeeAccrualHstRow)
            
            ''' <summary>
            ''' Sets the table name and then runs InitClass between BeginInit and EndInit, so the
            ''' column setup is treated as one initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexWrapFeeAccrualHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table; no columns are created in this
            ''' constructor. Because table.DataSet is dereferenced, the source table must belong to
            ''' a DataSet or a NullReferenceException follows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrides its DataSet's value. Otherwise the new table keeps inheriting these
                ' from whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names. For example, a table set to fr-FR
                ' inside a DataSet set to en-US keeps fr-FR, while a table with the same culture
                ' as its DataSet copies nothing.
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
            ''' The base constructor restores the table from the serialized data first. InitVars
            ''' then runs, so it sees the deserialized columns rather than an empty collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property, this one and those that follow, returns a cached field instead
            ''' of looking the column up by name. The field is only as current as the last InitClass
            ''' or InitVars call, and it is Nothing before either has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EOMDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEOMDate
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
            Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DollarDayColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDollarDay
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WrapFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWrapFeeRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WrapFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWrapFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WrapFeePayDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWrapFeePayDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WrapFeeCalcDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWrapFeeCalcDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WrapFeePostDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWrapFeePostDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WDLDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWDLDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WDLTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWDLType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PartialWDLAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPartialWDLAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForceSellCheckColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnForceSellCheck
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WrapFeeSetOffBalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWrapFeeSetOffBal
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FullSetOffColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFullSetOff
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WrapKeyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWrapKey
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
            Public ReadOnly Property WrapFeeTaxRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWrapFeeTaxRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WrapFeeTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWrapFeeTax
                End Get
            End Property
            
            ''' <summary>
            ''' Equal to Rows.Count, which includes rows marked Deleted until AcceptChanges removes
            ''' them. Browsable(false) keeps the property out of designer property grids.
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
            ''' The index is zero-based over Rows, and an index outside 0 to Count minus 1 throws
            ''' IndexOutOfRangeException. Deleted rows are still counted, so reading their current
            ''' values through the returned row fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexWrapFeeAccrualHstRow
                Get
                    Return CType(Me.Rows(index),LorvoVexWrapFeeAccrualHstRow)
                End Get
            End Property
            
            '''<summary>
            '''Occurs when a row is being changed.
            '''</summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexWrapFeeAccrualHstRowChanging As LorvoVexWrapFeeAccrualHstRowChangeEventHandler
            
            '''<summary>
            '''Occurs when a row has been changed.
            '''</summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexWrapFeeAccrualHstRowChanged As LorvoVexWrapFeeAccrualHstRowChangeEventHandler
            
            '''<summary>
            '''Occurs when a row is being deleted.
            '''</summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexWrapFeeAccrualHstRowDeleting As LorvoVexWrapFeeAccrualHstRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
