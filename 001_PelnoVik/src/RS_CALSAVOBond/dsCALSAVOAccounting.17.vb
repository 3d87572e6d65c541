' Defines two typed tables nested in the dsCALSAVOAccounting dataset, whose rows are always
' created through NewRowFromBuilder as the matching typed row class. The first table sets up no
' columns of its own. The second holds one read-only Date column, MinRollDate, kept in a field by
' InitClass when the table is built and by InitVars after cloning or deserialization. Every row
' change or delete that DataTable reports is passed to the base handlers first and then re-raised
' as a typed event. GetTypedTableSchema describes the table for XML serialization and adds the
' dataset's schema to the caller's set unless a matching one is already registered.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_CALSAVOBond
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class spCreateFeeAccrualJournalPMEOMDataTable
            Inherits TypedTableBase(Of spCreateFeeAccrualJournalPMEOMRow)
            
            ''' <summary>
            ''' Builds a typed row and assigns an empty value array, so no column takes a value from
            ''' it. It then appends the row to Rows, which raises the changing and changed events
            ''' before the row is returned.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspCreateFeeAccrualJournalPMEOMRow() As spCreateFeeAccrualJournalPMEOMRow
                Dim rowspCreateFeeAccrualJournalPMEOMRow As spCreateFeeAccrualJournalPMEOMRow = CType(Me.NewRow,spCreateFeeAccrualJournalPMEOMRow)
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowspCreateFeeAccrualJournalPMEOMRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspCreateFeeAccrualJournalPMEOMRow)
                Return rowspCreateFeeAccrualJournalPMEOMRow
            End Function
            
            ''' <summary>
            ''' MyBase.Clone builds the copy through CreateInstance and copies the schema without
            ''' rows. InitVars then runs on the copy so that any column fields refer to the clone's
            ''' own columns and not the original's.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As spCreateFeeAccrualJournalPMEOMDataTable = CType(MyBase.Clone,spCreateFeeAccrualJournalPMEOMDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this when it needs an empty table of the same kind, as Clone does,
            ''' so the CType in Clone always receives this class.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New spCreateFeeAccrualJournalPMEOMDataTable()
            End Function
            
            ''' <summary>
            ''' Clone and the deserialization path call this to rebind column fields; this table
            ''' keeps none, so there is nothing to look up.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Adds no columns to this table.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' The row returned here is detached. It is not in Rows, and no table events fire for
            ''' it until it is passed to Rows.Add.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspCreateFeeAccrualJournalPMEOMRow() As spCreateFeeAccrualJournalPMEOMRow
                Return CType(Me.NewRow,spCreateFeeAccrualJournalPMEOMRow)
            End Function
            
            ''' <summary>
            ''' DataTable routes every row it creates through this method, including rows made while
            ''' loading or merging, so each row of the table is a typed row and the casts elsewhere
            ''' hold.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spCreateFeeAccrualJournalPMEOMRow(builder)
            End Function
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spCreateFeeAccrualJournalPMEOMRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so ordinary RowChanged handlers see the change before
            ''' typed handlers do. The typed event args are built only when a typed handler is
            ''' attached.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spCreateFeeAccrualJournalPMEOMRowChangedEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualJournalPMEOMRowChanged(Me, New spCreateFeeAccrualJournalPMEOMRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalPMEOMRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the proposed change is applied. An exception thrown by a handler
            ''' propagates out of the call that is editing the row.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spCreateFeeAccrualJournalPMEOMRowChangingEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualJournalPMEOMRowChanging(Me, New spCreateFeeAccrualJournalPMEOMRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalPMEOMRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this runs the row is in the Deleted state, so handlers that read its
            ''' current values get DeletedRowInaccessibleException; they can still read the original
            ''' version.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spCreateFeeAccrualJournalPMEOMRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualJournalPMEOMRowDeleted(Me, New spCreateFeeAccrualJournalPMEOMRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalPMEOMRow), e.Action))
                End If
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spCreateFeeAccrualJournalPMEOMRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualJournalPMEOMRowDeleting(Me, New spCreateFeeAccrualJournalPMEOMRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalPMEOMRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that deletion at once, so the row drops out
            ''' of the table, unlike Delete, which leaves a Deleted row to be accepted later.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespCreateFeeAccrualJournalPMEOMRow(ByVal row As spCreateFeeAccrualJournalPMEOMRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' The XML serializer calls this to get the schema type for the table. The type is a
            ''' sequence of two wildcards plus two fixed attributes. The method also makes sure the
            ''' xs set the caller passes in holds the dataset's full schema, adding it at most once.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' This wildcard admits zero or more elements from the XML Schema namespace; a
                ' MaxOccurs of Decimal.MaxValue stands for unbounded. Lax processing validates
                ' those elements only where a declaration is known.
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' This wildcard requires exactly one element from the DiffGram namespace.
                ' MinOccurs is 1 and MaxOccurs stays at its default of 1.
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' These fixed attributes carry the dataset's namespace and the table's type name,
                ' so a reader can tell which dataset and table the content belongs to.
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spCreateFeeAccrualJournalPMEOMDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' dsSchema describes the whole dataset. The checks below decide whether it must
                ' still be added to xs.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is only needed when xs already holds some schema under the same
                ' target namespace; otherwise the code goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' s1 is written once. Each registered candidate is written into s2 after
                        ' SetLength(0) empties it, so s2 never holds bytes from the previous
                        ' candidate.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length are skipped without reading them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream. The loop ends when s1
                                ' reaches its end or a read pair differs. For two 3-byte streams
                                ' that differ at the second byte, the loop stops with s1.Position
                                ' at 2, which is not 3, so that candidate does not count as a
                                ' match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Returning here leaves xs unchanged, so the dataset schema is not
                                ' registered a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the method returns from
                        ' inside the loop or an exception escapes.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or no candidate matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spCreateFeeAccrualPMEOMPmtJournalDataTable
            Inherits TypedTableBase(Of spCreateFeeAccrualPMEOMPmtJournalRow)
            
            ''' <summary>
            ''' Holds the MinRollDate column. InitClass sets it when the table is built, and
            ''' InitVars sets it after cloning or deserialization. MinRollDateColumn returns it.
            ''' </summary>
            Private columnMinRollDate As DataColumn
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass, so the column is added while the table is
            ''' in initialization mode and the table leaves that mode before the constructor
            ''' returns.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spCreateFeeAccrualPMEOMPmtJournal"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only the name and table-level settings from another table, with no columns
            ''' and no rows. Because table.DataSet is read, the source table must belong to a
            ''' DataSet.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Each setting is copied only when the source overrides its dataset's value, so
                ' otherwise the new table keeps inheriting from whatever dataset it joins. Locales
                ' are compared through their ToString names.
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
            ''' The base constructor restores the columns from the serialized data and InitClass
            ''' does not run, so InitVars must bind columnMinRollDate to the restored column.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns Nothing if neither InitClass nor InitVars has set the field.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MinRollDateColumn() As DataColumn
                Get
                    Return Me.columnMinRollDate
                End Get
            End Property
            
            ''' <summary>
            ''' Equals Rows.Count, which still counts rows in the Deleted state until their changes
            ''' are accepted. Browsable(false) hides it from property grids.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the row at that position in Rows; an index outside the range makes the Rows
            ''' lookup throw.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateFeeAccrualPMEOMPmtJournalRow
                Get
                    Return CType(Me.Rows(index),spCreateFeeAccrualPMEOMPmtJournalRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four events below are raised by the OnRow overrides further down, each after the
            ''' matching base notification.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualPMEOMPmtJournalRowChanging As spCreateFeeAccrualPMEOMPmtJournalRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualPMEOMPmtJournalRowChanged As spCreateFeeAccrualPMEOMPmtJournalRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualPMEOMPmtJournalRowDeleting As spCreateFeeAccrualPMEOMPmtJournalRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualPMEOMPmtJournalRowDeleted As spCreateFeeAccrualPMEOMPmtJournalRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewspCreateFeeAccrualPMEOMPmtJournalRow on this table.
            ''' Rows.Add throws for a row that belongs to another table or is already in this one.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspCreateFeeAccrualPMEOMPmtJournalRow(ByVal row As spCreateFeeAccrualPMEOMPmtJournalRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values in ItemArray map to columns by position, so index 0 fills MinRollDate, the
            ''' table's only column. The row gets its value before Rows.Add attaches it.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspCreateFeeAccrualPMEOMPmtJournalRow(ByVal MinRollDate As Date) As spCreateFeeAccrualPMEOMPmtJournalRow
                Dim rowspCreateFeeAccrualPMEOMPmtJournalRow As spCreateFeeAccrualPMEOMPmtJournalRow = CType(Me.NewRow,spCreateFeeAccrualPMEOMPmtJournalRow)
                Dim columnValuesArray() As Object = New Object() {MinRollDate}
                rowspCreateFeeAccrualPMEOMPmtJournalRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspCreateFeeAccrualPMEOMPmtJournalRow)
                Return rowspCreateFeeAccrualPMEOMPmtJournalRow
            End Function
            
            ''' <summary>
            ''' CreateInstance runs the public constructor, so the copy has its own columns.
            ''' InitVars then points columnMinRollDate at the column the clone's Columns actually
            ''' holds.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As spCreateFeeAccrualPMEOMPmtJournalDataTable = CType(MyBase.Clone,spCreateFeeAccrualPMEOMPmtJournalDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New spCreateFeeAccrualPMEOMPmtJournalDataTable()
            End Function
            
            ''' <summary>
            ''' Finds the column by name; the field becomes Nothing if Columns has no MinRollDate.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnMinRollDate = MyBase.Columns("MinRollDate")
            End Sub
            
            ''' <summary>
            ''' Only the public constructor runs this; the copy and deserialization constructors do
            ''' not.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' A Date column with no expression, mapped as an XML element. It is stored in the
                ' field before Columns.Add so the field and the collection refer to the same
                ' column.
                Me.columnMinRollDate = New DataColumn("MinRollDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinRollDate)
                ' ReadOnly stops the value from being edited once the row is in the table.
                Me.columnMinRollDate.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' As in the first table, the new row stays detached until it is added.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspCreateFeeAccrualPMEOMPmtJournalRow() As spCreateFeeAccrualPMEOMPmtJournalRow
                Return CType(Me.NewRow,spCreateFeeAccrualPMEOMPmtJournalRow)
            End Function
            
            ''' <summary>
            ''' Ensures every row DataTable creates here, including rows from loads and merges, is a
            ''' typed row, so the Item indexer's cast holds.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spCreateFeeAccrualPMEOMPmtJournalRow(builder)
            End Function
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spCreateFeeAccrualPMEOMPmtJournalRow)
            End Function
            
            ''' <summary>
            ''' The base handlers run first. The typed args are built only when a typed handler is
            ''' attached.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spCreateFeeAccrualPMEOMPmtJournalRowChangedEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualPMEOMPmtJournalRowChanged(Me, New spCreateFeeAccrualPMEOMPmtJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualPMEOMPmtJournalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Handlers run before the change takes effect; an exception they throw surfaces in the
            ''' code that is editing the row.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spCreateFeeAccrualPMEOMPmtJournalRowChangingEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualPMEOMPmtJournalRowChanging(Me, New spCreateFeeAccrualPMEOMPmtJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualPMEOMPmtJournalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The row is already Deleted, so handlers can read only its original values.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spCreateFeeAccrualPMEOMPmtJournalRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualPMEOMPmtJournalRowDeleted(Me, New spCreateFeeAccrualPMEOMPmtJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualPMEOMPmtJournalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Handlers run before the row is marked Deleted, while its current values can still be
            ''' read.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spCreateFeeAccrualPMEOMPmtJournalRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualPMEOMPmtJournalRowDeleting(Me, New spCreateFeeAccrualPMEOMPmtJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualPMEOMPmtJournalRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
