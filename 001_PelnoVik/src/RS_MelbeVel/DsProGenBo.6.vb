' Holds two strongly typed result tables inside the DsProGenBo dataset: one keyed by a fund code
' with two decimal totals, and one that also carries a history date. New rows come from NewRow,
' which the base class routes through NewRowFromBuilder so that every row is the typed row class.
' InitClass builds the columns for a fresh table, while InitVars only re-binds the column fields
' to columns that already exist after a clone or deserialization. Row change notifications from
' DataTable are passed on as typed events, but only when a handler is attached.
' GetTypedTableSchema describes the table for XML schema export and adds the dataset schema to the
' set at most once.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pGetTotFVByFundDataTable
            Inherits TypedTableBase(Of pGetTotFVByFundRow)
            
            ''' <summary>
            ''' Adds a row that was already built, normally from NewpGetTotFVByFundRow.
            ''' DataRowCollection.Add throws if the row already belongs to a table, or if qFundCode
            ''' is still null, since InitClass forbids DBNull there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpGetTotFVByFundRow(ByVal row As pGetTotFVByFundRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpGetTotFVByFundRow(ByVal qFundCode As String, ByVal TotFaceValue As Decimal, ByVal TotCostFC As Decimal) As pGetTotFVByFundRow
                ' The cast succeeds because NewRow creates its row through the NewRowFromBuilder
                ' override below.
                Dim rowpGetTotFVByFundRow As pGetTotFVByFundRow = CType(Me.NewRow,pGetTotFVByFundRow)
                ' Array positions must follow the column order that InitClass adds. For example,
                ' ("F01", 1000D, 950D) puts "F01" in qFundCode, 1000 in TotFaceValue and 950 in
                ' TotCostFC.
                Dim columnValuesArray() As Object = New Object() {qFundCode, TotFaceValue, TotCostFC}
                rowpGetTotFVByFundRow.ItemArray = columnValuesArray
                ' A Nothing fund code ends up as DBNull in the row, and this Add then fails on the
                ' AllowDBNull = false rule.
                Me.Rows.Add(rowpGetTotFVByFundRow)
                Return rowpGetTotFVByFundRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the column schema but not the typed column fields, so
                ' InitVars must look the columns up again. Without it, every typed column property
                ' on the clone would return Nothing.
                Dim cln As pGetTotFVByFundDataTable = CType(MyBase.Clone,pGetTotFVByFundDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this when cloning or copying, so the result keeps the typed
                ' table class rather than a plain DataTable.
                Return New pGetTotFVByFundDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up each column by its exact name; a field stays Nothing if the table has
                ' no column of that name.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnTotFaceValue = MyBase.Columns("TotFaceValue")
                Me.columnTotCostFC = MyBase.Columns("TotCostFC")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column names and types here must match the names InitVars looks up and the order
                ' AddpGetTotFVByFundRow fills.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnTotFaceValue = New DataColumn("TotFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotFaceValue)
                Me.columnTotCostFC = New DataColumn("TotCostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotCostFC)
                ' Fund code is mandatory and limited to 15 characters; a longer string is rejected
                ' when it is assigned.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                ' Both totals are marked read-only, so a row already in the table cannot have
                ' these values changed.
                Me.columnTotFaceValue.ReadOnly = true
                Me.columnTotCostFC.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpGetTotFVByFundRow() As pGetTotFVByFundRow
                ' Returns a detached row that takes part in no events or constraints until it is
                ' added to the table.
                Return CType(Me.NewRow,pGetTotFVByFundRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This override is what gives NewRow, Clone and data loading typed rows instead of
                ' plain DataRow objects.
                Return New pGetTotFVByFundRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it builds row arrays for this
                ' table.
                Return GetType(pGetTotFVByFundRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so handlers of the untyped RowChanged event fire
                ' before the typed event.
                MyBase.OnRowChanged(e)
                ' The Event-suffixed field is the delegate Visual Basic keeps behind the event. It
                ' is Nothing when no handler is attached, and then no event-args object is
                ' created.
                If (Not (Me.pGetTotFVByFundRowChangedEvent) Is Nothing) Then
                    RaiseEvent pGetTotFVByFundRowChanged(Me, New pGetTotFVByFundRowChangeEvent(CType(e.Row,pGetTotFVByFundRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing handlers run before the change is committed, so an exception thrown by
                ' a handler stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pGetTotFVByFundRowChangingEvent) Is Nothing) Then
                    RaiseEvent pGetTotFVByFundRowChanging(Me, New pGetTotFVByFundRowChangeEvent(CType(e.Row,pGetTotFVByFundRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time Deleted is raised, the row's current values can no longer be read,
                ' so handlers should read only its key or its original version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pGetTotFVByFundRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pGetTotFVByFundRowDeleted(Me, New pGetTotFVByFundRowChangeEvent(CType(e.Row,pGetTotFVByFundRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting handlers still see the row's current values, so any last reads belong
                ' in this event.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pGetTotFVByFundRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pGetTotFVByFundRowDeleting(Me, New pGetTotFVByFundRowChangeEvent(CType(e.Row,pGetTotFVByFundRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepGetTotFVByFundRow(ByVal row As pGetTotFVByFundRow)
                ' DataRowCollection.Remove deletes the row and accepts the change, so the row
                ' disappears entirely. No Deleted row is left behind for a later update to send to
                ' the database.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' Builds the XML schema type that XmlSchemaProviderAttribute asks for when this
                ' table is serialized on its own.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read the dataset's namespace and full
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' Allows any number of elements from the XSD namespace, which lets an inline
                ' schema come before the data.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Requires one diffgram element, because MinOccurs is 1 and MaxOccurs keeps its
                ' default of 1. This is the form in which the table's rows are written.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes tell the reader which dataset namespace and which table class
                ' the content belongs to.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pGetTotFVByFundDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already has schemas for the same target namespace is an
                ' identical copy searched for, to avoid a duplicate Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' Writes the dataset schema once into s1; each candidate schema is then
                        ' written into s2 and compared with it byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 clears the previous candidate's bytes, so lengths and
                            ' contents are compared for the current candidate only.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot be identical, so the
                            ' byte loop is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the end of s1 or
                                ' just after the first byte that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. For example,
                                ' two 500-byte identical writes leave Position at 500, and the
                                ' schema is not added again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is new or no byte-identical schema was found. The
                ' dataset schema is added, and the caller's set is changed as a result.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pGetTotFVByFundByDateDataTable
            Inherits TypedTableBase(Of pGetTotFVByFundByDateRow)
            
            ''' <summary>
            ''' BeginInit and EndInit wrap column creation, so the table is built in one
            ''' initialization pass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pGetTotFVByFundByDate"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only the settings that differ from the source table's dataset, so the others
            ''' keep inheriting from whichever dataset holds this table. The source table must
            ''' belong to a dataset, or reading table.DataSet fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name string rather than as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns and rows from the serialized data;
                ' InitVars then binds the typed column fields to them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    ' The column properties return the fields set by InitClass or InitVars, and
                    ' they are Nothing before either has run.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotFaceValueColumn() As DataColumn
                Get
                    Return Me.columnTotFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotCostFCColumn() As DataColumn
                Get
                    Return Me.columnTotCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Equals Rows.Count, which also counts rows that are marked Deleted but not
                    ' yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pGetTotFVByFundByDateRow
                Get
                    ' The index is passed straight to Rows, so a value outside 0 to Count - 1
                    ' throws IndexOutOfRangeException.
                    Return CType(Me.Rows(index),pGetTotFVByFundByDateRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each event is raised from the matching OnRow override with the typed row and the
            ''' DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTotFVByFundByDateRowChanging As pGetTotFVByFundByDateRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTotFVByFundByDateRowChanged As pGetTotFVByFundByDateRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTotFVByFundByDateRowDeleting As pGetTotFVByFundByDateRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTotFVByFundByDateRowDeleted As pGetTotFVByFundByDateRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpGetTotFVByFundByDateRow(ByVal row As pGetTotFVByFundByDateRow)
                ' Same rules as the other table's Add: the row must not already belong to a table.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
