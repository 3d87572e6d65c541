' Completes part of a strongly typed DataSet: the row-event and schema members of one lookup
' table, and a second table holding two integer counts. Each table sends its base DataTable row
' notifications through overrides that run the base behaviour first. They then raise a typed event
' only when a handler is attached, casting the row to the table's own row class. The count table
' creates its columns once in InitClass during construction and looks them up again by name in
' InitVars after cloning or deserialization, so its column fields match the live columns.
' GetTypedTableSchema gives XML serialization a schema for the lookup table and adds the DataSet's
' schema to the caller's set unless a matching copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOBond
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class paaDORDAVIOPaymentModeCalsavoLookUpDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOPaymentModeCalsavoLookUpRow)
            
            ''' <summary>
            ''' The base call raises the untyped RowChanged event first. The typed event follows
            ''' only when something is subscribed, so the cast and the new event-args object are
            ''' skipped otherwise. The cast assumes every row in this table is a
            ''' paaDORDAVIOPaymentModeCalsavoLookUpRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The ...Event field is the delegate Visual Basic keeps for the event; it is
                ' Nothing when there are no subscribers.
                If (Not (Me.paaDORDAVIOPaymentModeCalsavoLookUpRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOPaymentModeCalsavoLookUpRowChanged(Me, New paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOPaymentModeCalsavoLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the change is applied, so a handler sees the row as it is about to
            ''' become. An exception thrown by a handler propagates out of whatever call started the
            ''' change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIOPaymentModeCalsavoLookUpRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOPaymentModeCalsavoLookUpRowChanging(Me, New paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOPaymentModeCalsavoLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By now the row is marked Deleted, so a handler that reads its values must ask for
            ''' DataRowVersion.Original or the read throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIOPaymentModeCalsavoLookUpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOPaymentModeCalsavoLookUpRowDeleted(Me, New paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOPaymentModeCalsavoLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs while the row is still intact, so handlers can still read its current values
            ''' here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIOPaymentModeCalsavoLookUpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOPaymentModeCalsavoLookUpRowDeleting(Me, New paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOPaymentModeCalsavoLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once rather than marking it
            ''' Deleted, so no pending delete is left for a later update to apply.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOPaymentModeCalsavoLookUpRow(ByVal row As paaDORDAVIOPaymentModeCalsavoLookUpRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes the table to XML serialization as a complex type with open content: any
            ''' number of XML Schema elements followed by one diffgram element. Two fixed attributes
            ''' record the DataSet namespace and the table type name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet is created only to read its Namespace and its serializable schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue lets this element appear
                ' any number of times, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates matching elements only when a schema for them is known
                ' and passes the others through.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 and the default MaxOccurs of 1 require exactly one diffgram element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIOPaymentModeCalsavoLookUpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for this target namespace, each one is
                ' compared byte by byte with the DataSet schema so that an equal copy is not added
                ' twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1, and each candidate is then
                        ' written into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 lets one stream be reused for every candidate without
                            ' leftover bytes from the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rejects a candidate without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte at a time while the bytes agree.
                                ' For example, with two 500-byte schemas that first differ at the
                                ' 200th byte, reading that byte moves s1 to position 200, the loop
                                ' stops, and since 200 is not 500 the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means the candidate matched, so the type
                                ' is returned without adding anything to the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return inside the loop, so both
                        ' streams are closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema shares the namespace or no candidate matched. The DataSet
                ' schema is then added so the type's references can be resolved.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
            
            ''' <summary>
            ''' Bound to the table's GLCount column: set by InitClass on construction and looked up
            ''' again by InitVars after cloning or deserialization.
            ''' </summary>
            Private columnGLCount As Global.System.Data.DataColumn
            
            Private columnBlockGLCount As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pBoAAAGLChartCalsavoSelectRecCntBlockCnt"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but creates no columns.
            ''' table.DataSet is dereferenced, so the source table must belong to a DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' DataSet's own values; otherwise they stay unset on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, not by object identity.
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
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLCountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGLCount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BlockGLCountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBlockGLCount
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count also counts rows marked Deleted but not yet accepted, because those rows
            ''' remain in the collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow
                Get
                    Return CType(Me.Rows(index),pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised only by the On... overrides below and only when a
            ''' handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChanging As pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChanged As pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeleting As pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeleted As pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpBoAAAGLChartCalsavoSelectRecCntBlockCntRow(ByVal row As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a detached row, fills both columns, then adds it. For example, calling it
            ''' with 12 and 3 gives a row with GLCount 12 and BlockGLCount 3; because both columns
            ''' are ReadOnly, setting either value on that row later throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpBoAAAGLChartCalsavoSelectRecCntBlockCntRow(ByVal GLCount As Integer, ByVal BlockGLCount As Integer) As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow
                Dim rowpBoAAAGLChartCalsavoSelectRecCntBlockCntRow As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow = CType(Me.NewRow,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
                ' The values must follow the column order set up in InitClass: GLCount first, then
                ' BlockGLCount.
                Dim columnValuesArray() As Object = New Object() {GLCount, BlockGLCount}
                ' ItemArray is assigned while the row is still detached, which is why the ReadOnly
                ' columns accept these values.
                rowpBoAAAGLChartCalsavoSelectRecCntBlockCntRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
                Return rowpBoAAAGLChartCalsavoSelectRecCntBlockCntRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' After the base Clone, InitVars looks the columns up by name so the fields refer
                ' to the clone's own columns and not to this table's.
                Dim cln As pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable = CType(MyBase.Clone,pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnGLCount = MyBase.Columns("GLCount")
                Me.columnBlockGLCount = MyBase.Columns("BlockGLCount")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnGLCount = New Global.System.Data.DataColumn("GLCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCount)
                Me.columnBlockGLCount = New Global.System.Data.DataColumn("BlockGLCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBlockGLCount)
                ' ReadOnly is applied only after both columns are added. It blocks changes once a
                ' row is in the table, so values must be supplied when the row is created, as
                ' AddpBoAAAGLChartCalsavoSelectRecCntBlockCntRow does.
                Me.columnGLCount.ReadOnly = true
                Me.columnBlockGLCount.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpBoAAAGLChartCalsavoSelectRecCntBlockCntRow() As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow
                Return CType(Me.NewRow,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row this table creates is therefore a
                ' pBoAAAGLChartCalsavoSelectRecCntBlockCntRow. The casts in NewRow, Item and the event
                ' overrides rely on this.
                Return New pBoAAAGLChartCalsavoSelectRecCntBlockCntRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangedEvent) Is Nothing) Then
                    RaiseEvent pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChanged(Me, New pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangingEvent) Is Nothing) Then
                    RaiseEvent pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChanging(Me, New pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeleted(Me, New pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeleting(Me, New pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepBoAAAGLChartCalsavoSelectRecCntBlockCntRow(ByVal row As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
