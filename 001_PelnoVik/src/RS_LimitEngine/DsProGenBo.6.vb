' Holds part of the typed DataSet DsProGenBo: two nested typed tables, one with a decimal TotMV
' and string qAssetClass column and one with a decimal CummAmount and string qCPCode column. A
' typed table builds its columns once in InitClass, bracketed by BeginInit and EndInit in the
' public constructor. InitVars rebinds the column fields by name after Clone or deserialization,
' when InitClass does not run. New rows come from the base NewRow, which calls NewRowFromBuilder,
' so casts to the typed row class hold. The OnRow* overrides pass each base row event on as a
' typed event. GetTypedTableSchema describes the table for XML serialization and registers the
' DataSet schema in the caller's schema set.
Imports System.Xml

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pGetMVFCByAssetClassDataTable
            Inherits TypedTableBase(Of pGetMVFCByAssetClassRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the untyped RowDeleting event has run, with the row
            ''' cast to the typed row class and the same DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetMVFCByAssetClassRowDeleting As pGetMVFCByAssetClassRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the untyped RowDeleted event, carrying the typed row
            ''' and its action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetMVFCByAssetClassRowDeleted As pGetMVFCByAssetClassRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpGetMVFCByAssetClassRow(ByVal row As pGetMVFCByAssetClassRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpGetMVFCByAssetClassRow(ByVal TotMV As Decimal, ByVal qAssetClass As String) As pGetMVFCByAssetClassRow
                ' NewRow reaches NewRowFromBuilder, which builds the typed row, so this cast
                ' cannot fail.
                Dim rowpGetMVFCByAssetClassRow As pGetMVFCByAssetClassRow = CType(Me.NewRow,pGetMVFCByAssetClassRow)
                Dim columnValuesArray() As Object = New Object() {TotMV, qAssetClass}
                ' The values are set while the row is still detached, so Rows.Add puts it in the
                ' table complete and raises a single Add change.
                rowpGetMVFCByAssetClassRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpGetMVFCByAssetClassRow)
                Return rowpGetMVFCByAssetClassRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone creates the copy through CreateInstance and copies the columns.
                ' The copy's column fields are still unset until InitVars looks them up by name.
                Dim cln As pGetMVFCByAssetClassDataTable = CType(MyBase.Clone,pGetMVFCByAssetClassDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returns the typed class, so the base Clone and other base copies produce a
                ' pGetMVFCByAssetClassDataTable rather than a plain DataTable.
                Return New pGetMVFCByAssetClassDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTotMV = MyBase.Columns("TotMV")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTotMV = New DataColumn("TotMV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotMV)
                Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                ' Marking TotMV ReadOnly stops its value from being edited through a row once that
                ' row is part of the table.
                Me.columnTotMV.ReadOnly = true
                ' qAssetClass is limited to 10 characters. It does not set AllowDBNull, so rows
                ' may leave it null.
                Me.columnqAssetClass.MaxLength = 10
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpGetMVFCByAssetClassRow() As pGetMVFCByAssetClassRow
                Return CType(Me.NewRow,pGetMVFCByAssetClassRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pGetMVFCByAssetClassRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pGetMVFCByAssetClassRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so untyped RowChanged handlers see the change before
                ' typed handlers. The Nothing check skips building event args when no typed
                ' handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.pGetMVFCByAssetClassRowChangedEvent) Is Nothing) Then
                    RaiseEvent pGetMVFCByAssetClassRowChanged(Me, New pGetMVFCByAssetClassRowChangeEvent(CType(e.Row,pGetMVFCByAssetClassRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing fires before the new values are committed. Untyped handlers again run
                ' ahead of the typed event.
                MyBase.OnRowChanging(e)
                If (Not (Me.pGetMVFCByAssetClassRowChangingEvent) Is Nothing) Then
                    RaiseEvent pGetMVFCByAssetClassRowChanging(Me, New pGetMVFCByAssetClassRowChangeEvent(CType(e.Row,pGetMVFCByAssetClassRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Fires after the row has been marked deleted, so handlers receive a row in the
                ' Deleted state.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pGetMVFCByAssetClassRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pGetMVFCByAssetClassRowDeleted(Me, New pGetMVFCByAssetClassRowChangeEvent(CType(e.Row,pGetMVFCByAssetClassRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the deletion, while the row's current values are still readable.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pGetMVFCByAssetClassRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pGetMVFCByAssetClassRowDeleting(Me, New pGetMVFCByAssetClassRowChangeEvent(CType(e.Row,pGetMVFCByAssetClassRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepGetMVFCByAssetClassRow(ByVal row As pGetMVFCByAssetClassRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                ' The DataSet instance supplies only its Namespace and its serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means any number of schema elements,
                ' including none. The diffgram element below has MinOccurs 1, so it must appear.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates matching elements only when a schema for them is known,
                ' and otherwise accepts them.
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pGetMVFCByAssetClassDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when xs already holds schemas for that target
                ' namespace. Otherwise control goes straight to adding the schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim currentSchema As Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once. Each candidate in the set is then
                        ' written into s2 and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            currentSchema = CType(schemas.Current,Schema.XmlSchema)
                            ' s2 is emptied for each candidate so that earlier output does not
                            ' stay in the stream.
                            s2.SetLength(0)
                            currentSchema.Write(s2)
                            ' Unequal lengths skip the byte loop for that candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both positions start at zero. Each step reads one byte from each
                                ' stream and continues until a pair differs or s1 is fully read.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The type is returned
                                ' without adding the DataSet schema a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams even when the loop returns early.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no stored schema compared equal. The DataSet schema is added, after
                ' which xs holds it under its target namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionTrnFundBrokerExpDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionTrnFundBrokerExpRow)
            
            ''' <summary>
            ''' Backing field for CummAmountColumn. It is set by InitClass in a new table, or by
            ''' InitVars after Clone and deserialization.
            ''' </summary>
            Private columnCummAmount As DataColumn
            
            Private columnqCPCode As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionTrnFundBrokerExp"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummAmountColumn() As DataColumn
                Get
                    Return Me.columnCummAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnFundBrokerExpRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexPositionTrnFundBrokerExpRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events follow the same pattern as the other table: each is raised
            ''' after the matching untyped base event and carries the typed row and its action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnFundBrokerExpRowChanging As pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnFundBrokerExpRowChanged As pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnFundBrokerExpRowDeleting As pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnFundBrokerExpRowDeleted As pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTrnFundBrokerExpRow(ByVal row As pLorvoVexPositionTrnFundBrokerExpRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTrnFundBrokerExpRow(ByVal CummAmount As Decimal, ByVal qCPCode As String) As pLorvoVexPositionTrnFundBrokerExpRow
                Dim rowpLorvoVexPositionTrnFundBrokerExpRow As pLorvoVexPositionTrnFundBrokerExpRow = CType(Me.NewRow,pLorvoVexPositionTrnFundBrokerExpRow)
                Dim columnValuesArray() As Object = New Object() {CummAmount, qCPCode}
                rowpLorvoVexPositionTrnFundBrokerExpRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexPositionTrnFundBrokerExpRow)
                Return rowpLorvoVexPositionTrnFundBrokerExpRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The copy's column fields stay unset until InitVars rebinds them by name, so
                ' CummAmountColumn and qCPCodeColumn work on the clone only after that call.
                Dim cln As pLorvoVexPositionTrnFundBrokerExpDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnFundBrokerExpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pLorvoVexPositionTrnFundBrokerExpDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The names must match those created in InitClass, or the accessor properties
                ' return Nothing.
                Me.columnCummAmount = MyBase.Columns("CummAmount")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnCummAmount = New DataColumn("CummAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummAmount)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                ' CummAmount is read-only once its row is in the table. qCPCode is required and
                ' allows up to 20 characters, unlike the optional 10-character qAssetClass.
                Me.columnCummAmount.ReadOnly = true
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnFundBrokerExpRow() As pLorvoVexPositionTrnFundBrokerExpRow
                Return CType(Me.NewRow,pLorvoVexPositionTrnFundBrokerExpRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
