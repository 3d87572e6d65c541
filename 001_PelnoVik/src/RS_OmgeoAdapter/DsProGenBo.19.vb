' Defines two strongly typed tables nested in the DsProGenBo DataSet: one with seven columns
' (TBDate, GLCode, qFundCode, qCurrencyCode, ShortGL, DebitAmt, CreditAmt) and one exposing a
' TotFXGainsAmt column. InitClass creates the columns and their limits, and InitVars later
' re-finds them by name after a clone or deserialization, so the cached column fields always point
' at the table's own columns. Rows are created through NewRowFromBuilder, which is why every cast
' to the typed row class succeeds. The base DataTable row handlers run first, and then the
' matching typed events are forwarded to subscribers. GetTypedTableSchema gives XML serialization
' a table type and adds the DataSet schema to the caller's schema set at most once.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pLorvoVexDailyTrialBalanceMstGenerateTBDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstGenerateTBRow)
            
            ''' <summary>
            ''' Raised by OnRowChanged after the base handler has run, and only when at least one
            ''' handler is attached; the same pattern applies to the Deleting and Deleted events
            ''' below.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGenerateTBRowChanged As pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGenerateTBRowDeleting As pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGenerateTBRowDeleted As pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexDailyTrialBalanceMstGenerateTBRow(ByVal row As pLorvoVexDailyTrialBalanceMstGenerateTBRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexDailyTrialBalanceMstGenerateTBRow(ByVal TBDate As Date, ByVal GLCode As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal ShortGL As String, ByVal DebitAmt As Decimal, ByVal CreditAmt As Decimal) As pLorvoVexDailyTrialBalanceMstGenerateTBRow
                Dim rowpLorvoVexDailyTrialBalanceMstGenerateTBRow As pLorvoVexDailyTrialBalanceMstGenerateTBRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstGenerateTBRow)
                ' ItemArray is positional: index 0 goes to TBDate and index 6 to CreditAmt,
                ' following the column order in InitClass, so reordering the columns there would
                ' move values into the wrong columns or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {TBDate, GLCode, qFundCode, qCurrencyCode, ShortGL, DebitAmt, CreditAmt}
                rowpLorvoVexDailyTrialBalanceMstGenerateTBRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstGenerateTBRow)
                Return rowpLorvoVexDailyTrialBalanceMstGenerateTBRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As pLorvoVexDailyTrialBalanceMstGenerateTBDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstGenerateTBDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base class calls this when it copies or clones, so the copy is this typed
                ' class and the CType in Clone succeeds.
                Return New pLorvoVexDailyTrialBalanceMstGenerateTBDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTBDate = MyBase.Columns("TBDate")
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnShortGL = MyBase.Columns("ShortGL")
                Me.columnDebitAmt = MyBase.Columns("DebitAmt")
                Me.columnCreditAmt = MyBase.Columns("CreditAmt")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTBDate = New System.Data.DataColumn("TBDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnGLCode = New System.Data.DataColumn("GLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnShortGL = New System.Data.DataColumn("ShortGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShortGL)
                Me.columnDebitAmt = New System.Data.DataColumn("DebitAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAmt)
                Me.columnCreditAmt = New System.Data.DataColumn("CreditAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAmt)
                ' String limits are 30 for GLCode, 15 for qFundCode and 200 for qCurrencyCode and
                ' ShortGL, and longer values are rejected. Only GLCode and qFundCode stay writable
                ' after a row has been added.
                Me.columnTBDate.ReadOnly = true
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.ReadOnly = true
                Me.columnqCurrencyCode.MaxLength = 200
                Me.columnShortGL.ReadOnly = true
                Me.columnShortGL.MaxLength = 200
                Me.columnDebitAmt.ReadOnly = true
                Me.columnCreditAmt.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexDailyTrialBalanceMstGenerateTBRow() As pLorvoVexDailyTrialBalanceMstGenerateTBRow
                Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstGenerateTBRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New pLorvoVexDailyTrialBalanceMstGenerateTBRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexDailyTrialBalanceMstGenerateTBRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGenerateTBRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGenerateTBRowChanged(Me, New pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGenerateTBRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The typed Changing event fires before the change is committed, after the base
                ' RowChanging notification.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGenerateTBRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGenerateTBRowChanging(Me, New pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGenerateTBRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGenerateTBRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGenerateTBRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGenerateTBRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Fired while the row is still readable, before its state becomes Deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGenerateTBRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGenerateTBRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGenerateTBRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexDailyTrialBalanceMstGenerateTBRow(ByVal row As pLorvoVexDailyTrialBalanceMstGenerateTBRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstGenerateTBDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already has schemas for the DataSet's target namespace does it
                ' check for an identical copy; otherwise it goes straight to adding the schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1, and each candidate with the
                        ' same target namespace is written into s2 for a length check and then a
                        ' byte-by-byte check.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 lets one stream be reused for every candidate without
                            ' leftover bytes from the previous schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together until s1 is exhausted or two
                                ' bytes differ. For example, with two 500-byte schemas that differ
                                ' at byte 37, the loop stops with s1.Position at 38, the test
                                ' below fails and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every compared byte matched, so an
                                ' equal schema is already present and the type is returned without
                                ' adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return inside the loop, so both
                        ' memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched byte for byte, so
                ' the DataSet schema is added once.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexSettlementTrnSelectSumGainsDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexSettlementTrnSelectSumGainsRow)
            
            ''' <summary>
            ''' Sets TableName before column setup. BeginInit and EndInit bracket InitClass, so the
            ''' table counts as being initialized until setup finishes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexSettlementTrnSelectSumGains"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotFXGainsAmtColumn() As System.Data.DataColumn
                Get
                    ' Returns the cached field, which stays Nothing until column setup or InitVars
                    ' has bound it.
                    Return Me.columnTotFXGainsAmt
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexSettlementTrnSelectSumGainsRow
                Get
                    ' Valid indexes run from 0 to Count - 1; anything else makes the Rows indexer
                    ' throw. The cast holds because this table creates typed rows.
                    Return CType(Me.Rows(index),pLorvoVexSettlementTrnSelectSumGainsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These typed events carry the row already cast to
            ''' pLorvoVexSettlementTrnSelectSumGainsRow, together with the DataRowAction, in the
            ''' same way as the first table's events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectSumGainsRowChanging As pLorvoVexSettlementTrnSelectSumGainsRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectSumGainsRowChanged As pLorvoVexSettlementTrnSelectSumGainsRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectSumGainsRowDeleting As pLorvoVexSettlementTrnSelectSumGainsRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
