' Defines the schema and row handling for two strongly typed DataTables nested inside the
' DsProUTFFo DataSet. The first table builds a 23-column layout: five strings, four dates, three
' Double values and eleven Decimal values. It also supplies typed row creation and removal, typed
' change events and an XML schema provider for serialization. The second table,
' spResetIncomeDistribution, has the same row and event handling but adds no columns. In both
' tables, NewRow calls back into NewRowFromBuilder, so every row is the matching typed row class,
' and each OnRow override runs the base handler before raising its typed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class spEODUpdateReInvUnitDataTable
            Inherits TypedTableBase(Of spEODUpdateReInvUnitRow)
            
            ''' <summary>
            ''' Creates each column with its name, CLR type, no expression and element mapping, then
            ''' adds it to the table. The order of the Add calls fixes each column's ordinal, so
            ''' positional access and ItemArray values must follow it. Prices and per-unit amounts
            ''' are Double, while totals, amounts and the two dWTH/dDist columns are Decimal, so
            ''' code that assigns or compares them must respect that split.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqEventID = New DataColumn("qEventID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventID)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnExDate = New DataColumn("ExDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExDate)
                Me.columnReInvDate = New DataColumn("ReInvDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReInvDate)
                Me.columnReInvPrice = New DataColumn("ReInvPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReInvPrice)
                Me.columnDistPerUnit = New DataColumn("DistPerUnit", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistPerUnit)
                Me.columnTotalUnit = New DataColumn("TotalUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalUnit)
                Me.columnNewUnitPrice = New DataColumn("NewUnitPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNewUnitPrice)
                Me.columnTotalDist = New DataColumn("TotalDist", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalDist)
                Me.columnNetAmount = New DataColumn("NetAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetAmount)
                Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columndtPayDate = New DataColumn("dtPayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndtPayDate)
                Me.columnEntitlementDate = New DataColumn("EntitlementDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEntitlementDate)
                Me.columndTotDE = New DataColumn("dTotDE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndTotDE)
                Me.columndTotTaxableInc = New DataColumn("dTotTaxableInc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndTotTaxableInc)
                Me.columndTotLocTax = New DataColumn("dTotLocTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndTotLocTax)
                Me.columndTotForTax = New DataColumn("dTotForTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndTotForTax)
                Me.columndTotNonAllowExp = New DataColumn("dTotNonAllowExp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndTotNonAllowExp)
                Me.columndTotNonTaxableInc = New DataColumn("dTotNonTaxableInc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndTotNonTaxableInc)
                Me.columndDistWTHTaxRate = New DataColumn("dDistWTHTaxRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndDistWTHTaxRate)
                Me.columndWTHUnit = New DataColumn("dWTHUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndWTHUnit)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnMsg = New DataColumn("Msg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMsg)
                ' MaxLength applies only to the five String columns. Assigning a longer value
                ' raises an ArgumentException, so a 21-character qEventID or a Status longer than
                ' 5 characters is rejected instead of being truncated.
                Me.columnqEventID.MaxLength = 20
                Me.columnqStockCode.MaxLength = 50
                Me.columnStatus.MaxLength = 5
                Me.columnRemarks.MaxLength = 100
                Me.columnMsg.MaxLength = 1000
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that already has this table's columns and defaults. It joins
            ''' the table only when it is passed to Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspEODUpdateReInvUnitRow() As spEODUpdateReInvUnitRow
                ' The cast cannot fail, because the base NewRow builds rows through the
                ' NewRowFromBuilder override below.
                Return CType(Me.NewRow,spEODUpdateReInvUnitRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this hook whenever it needs a row object. Returning the typed row
            ''' here is what lets every cast to spEODUpdateReInvUnitRow in this class succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spEODUpdateReInvUnitRow(builder)
            End Function
            
            ''' <summary>
            ''' The base TypedTableBase and DataTable use this type when they create typed row
            ''' arrays. It must name the same class that NewRowFromBuilder constructs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spEODUpdateReInvUnitRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so ordinary RowChanged subscribers are notified before
                ' the typed event fires for the same row and action.
                MyBase.OnRowChanged(e)
                RaiseEvent spEODUpdateReInvUnitRowChanged(Me, New spEODUpdateReInvUnitRowChangeEvent(CType(e.Row,spEODUpdateReInvUnitRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing and Deleting fire before the row is modified. An exception thrown by a
                ' subscriber propagates out of the edit or delete that triggered it.
                MyBase.OnRowChanging(e)
                RaiseEvent spEODUpdateReInvUnitRowChanging(Me, New spEODUpdateReInvUnitRowChangeEvent(CType(e.Row,spEODUpdateReInvUnitRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent spEODUpdateReInvUnitRowDeleted(Me, New spEODUpdateReInvUnitRowChangeEvent(CType(e.Row,spEODUpdateReInvUnitRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent spEODUpdateReInvUnitRowDeleting(Me, New spEODUpdateReInvUnitRowChangeEvent(CType(e.Row,spEODUpdateReInvUnitRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection completely instead of marking it
            ''' Deleted. It therefore leaves no pending deletion in the table's change tracking.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespEODUpdateReInvUnitRow(ByVal row As spEODUpdateReInvUnitRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves as the XmlSchemaProvider method for this table. It describes the table as a
            ''' sequence of any number of XML Schema elements followed by one required diffgram
            ''' element, and fixes two attributes: the DataSet namespace and this table's type name.
            ''' As a side effect, it adds the DataSet schema to xs unless a byte-by-byte comparison
            ''' finds a matching schema there already.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 and MaxOccurs Decimal.MaxValue make the first wildcard optional and
                ' unbounded. Lax processing validates its content only where a matching
                ' declaration exists.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard has MinOccurs 1, so at least one such element is required
                ' after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spEODUpdateReInvUnitDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole DataSet schema is used, not one covering only this table, because the
                ' table type refers to it through the fixed namespace attribute.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The comparison runs only when the set already holds schemas for the same target
                ' namespace. Otherwise the schema is added directly at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The candidate schema is serialized once into s1. Each existing schema is
                        ' then serialized into s2 and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is truncated before each write. Without this, bytes from the
                            ' previous schema would remain and inflate its length, making every
                            ' later comparison fail.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first as a cheap filter. For example, 1,200
                            ' bytes against 1,180 skips the byte loop entirely.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop reads one byte from each stream per pass and stops
                                ' either when s1 is exhausted or when a pair differs. AndAlso
                                ' checks the end of s1 before reading, so ReadByte is never called
                                ' past the end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match. The table type is
                                ' returned without adding the DataSet schema to xs again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit path,
                        ' including the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when the namespace is absent or when no existing schema passed
                ' the comparison. In the second case, a further schema with the same target
                ' namespace is added to the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spResetIncomeDistributionDataTable
            Inherits TypedTableBase(Of spResetIncomeDistributionRow)
            
            ''' <summary>
            ''' Sets the table name first, then builds the schema between BeginInit and EndInit so
            ''' the table stays in initialization mode while InitClass runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spResetIncomeDistribution"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies the source table's name, Prefix and MinimumCapacity. CaseSensitive, Locale
            ''' and Namespace are copied only when they differ from the owning DataSet's values, so
            ''' matching values keep following the DataSet. The source table must belong to a
            ''' DataSet, because table.DataSet is dereferenced without a check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names rather than by reference.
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
            ''' This serialization constructor lets the base class restore the schema and rows from
            ''' info. InitVars then runs to rebind the field references to the restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
             System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count mirrors Rows.Count. It includes rows marked Deleted but not rows
                    ' detached by Remove.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spResetIncomeDistributionRow
                Get
                    ' The index is passed straight to Rows. A value outside 0 to Count - 1 throws
                    ' IndexOutOfRangeException, and the cast holds because every row comes from
                    ' NewRowFromBuilder.
                    Return CType(Me.Rows(index),spResetIncomeDistributionRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spResetIncomeDistributionRowChanging As spResetIncomeDistributionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spResetIncomeDistributionRowChanged As spResetIncomeDistributionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spResetIncomeDistributionRowDeleting As spResetIncomeDistributionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spResetIncomeDistributionRowDeleted As spResetIncomeDistributionRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspResetIncomeDistributionRow(ByVal row As spResetIncomeDistributionRow)
                ' Rows.Add throws if the row already belongs to this table or to another one, so
                ' pass only rows obtained from NewspResetIncomeDistributionRow.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspResetIncomeDistributionRow() As spResetIncomeDistributionRow
                ' Creates the row, assigns an empty value array and appends it in one call. The
                ' empty array sets no column values, since this table defines no columns.
                Dim rowspResetIncomeDistributionRow As spResetIncomeDistributionRow = CType(Me.NewRow,spResetIncomeDistributionRow)
                Dim columnValuesArray() As Object = New Object() {}
                rowspResetIncomeDistributionRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspResetIncomeDistributionRow)
                Return rowspResetIncomeDistributionRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema through CreateInstance. InitVars then rebinds
                ' the clone's own column references, so the clone does not point at the original
                ' table's columns.
                Dim cln As spResetIncomeDistributionDataTable = CType(MyBase.Clone,spResetIncomeDistributionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this from Clone and Copy. It must return this typed class,
                ' or the cast in Clone fails.
                Return New spResetIncomeDistributionDataTable()
            End Function
            
            ''' <summary>
            ''' InitVars would rebind column fields after cloning or deserialization. It has nothing
            ''' to bind here because InitClass adds no columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' InitClass adds no columns, so rows of this table carry no values and ItemArray is
            ''' always empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' The cast is valid because NewRowFromBuilder returns spResetIncomeDistributionRow.
            ''' The returned row stays detached until it is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspResetIncomeDistributionRow() As spResetIncomeDistributionRow
                Return CType(Me.NewRow,spResetIncomeDistributionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spResetIncomeDistributionRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spResetIncomeDistributionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Base subscribers are notified first, then the typed RowChanged event is raised
                ' with the same row and action.
                MyBase.OnRowChanged(e)
                RaiseEvent spResetIncomeDistributionRowChanged(Me, New spResetIncomeDistributionRowChangeEvent(CType(e.Row,spResetIncomeDistributionRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' This fires before the change is applied. An exception thrown by a subscriber
                ' propagates out of the edit.
                MyBase.OnRowChanging(e)
                RaiseEvent spResetIncomeDistributionRowChanging(Me, New spResetIncomeDistributionRowChangeEvent(CType(e.Row,spResetIncomeDistributionRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time this event fires, the row is in the Deleted state, so reading
                ' current values from it throws.
                MyBase.OnRowDeleted(e)
                RaiseEvent spResetIncomeDistributionRowDeleted(Me, New spResetIncomeDistributionRowChangeEvent(CType(e.Row,spResetIncomeDistributionRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' This fires before the row is marked Deleted. An exception thrown by a subscriber
                ' propagates out of the delete.
                MyBase.OnRowDeleting(e)
                RaiseEvent spResetIncomeDistributionRowDeleting(Me, New spResetIncomeDistributionRowChangeEvent(CType(e.Row,spResetIncomeDistributionRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespResetIncomeDistributionRow(ByVal row As spResetIncomeDistributionRow)
                ' Removes the row from the collection outright instead of marking it Deleted, so
                ' no deletion remains pending in the table's changes.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
