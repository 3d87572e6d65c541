' Defines two typed tables nested in the DsProGenBo DataSet, each keeping its columns in private
' fields so callers reach them without looking them up by name. For the net-proceed table, the
' public constructor builds the six columns through InitClass. The serialization constructor and
' Clone instead let the base class supply the columns and then call InitVars to rebind the fields
' by name, so the fields and Columns must agree. Rows are created through NewRow, which the base
' class routes to NewRowFromBuilder so every row is typed, and the four row-event overrides pass
' base events on as typed events. GetTypedTableSchema returns the XML schema type that
' XmlSerializer asks for through the XmlSchemaProvider attribute, and registers the DataSet schema
' in the caller's schema set.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
            
            ''' <summary>
            ''' The six column fields are filled either by InitClass, for a table built from
            ''' scratch, or by InitVars, for a table whose columns already exist. The Column
            ''' properties return them as they stand, so a field left Nothing is handed straight to
            ''' callers.
            ''' </summary>
            Private columnSCNetProceed As System.Data.DataColumn
            
            Private columnStockCurrency As System.Data.DataColumn
            
            Private columnFundCurrency As System.Data.DataColumn
            
            Private columnExchgRate As System.Data.DataColumn
            
            Private columnMtm As System.Data.DataColumn
            
            Private columnTranProceed As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are built. BeginInit and EndInit
                ' bracket InitClass so the column setup counts as one initialization step.
                Me.TableName = "pLorvoVexPositionTrnSelectNetProceedSCMtm"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                ' Copies the name and settings of an existing table but adds no columns.
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only where the source table
                ' overrides its DataSet's value, so otherwise the new table keeps inheriting them.
                ' Every check reads table.DataSet, so a table that belongs to no DataSet throws
                ' here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names rather than as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied in every case, with no comparison against
                ' the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data. InitVars
                ' then binds the fields to them; calling InitClass here would try to add columns
                ' with names that already exist and would throw.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MtmColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMtm
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranProceedColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTranProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted that have not yet
                    ' been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnSelectNetProceedSCMtmRow
                Get
                    ' The index is zero-based into Rows, and an index outside the collection
                    ' throws. The cast holds because NewRowFromBuilder makes every row of this
                    ' table the typed row class.
                    Return CType(Me.Rows(index),pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow overrides below, each time after the
            ''' base handler has run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnSelectNetProceedSCMtmRowChanging As pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnSelectNetProceedSCMtmRowChanged As pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeleting As pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeleted As pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTrnSelectNetProceedSCMtmRow(ByVal row As pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
                ' The row must come from NewpLorvoVexPositionTrnSelectNetProceedSCMtmRow on this
                ' table; adding a row that belongs to another table, or the same row twice,
                ' throws.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTrnSelectNetProceedSCMtmRow(ByVal SCNetProceed As Decimal, ByVal StockCurrency As String, ByVal FundCurrency As String, ByVal ExchgRate As Double, ByVal Mtm As Double, ByVal TranProceed As Decimal) As pLorvoVexPositionTrnSelectNetProceedSCMtmRow
                ' NewRow returns a detached row that already has this table's columns but is not
                ' yet in Rows.
                Dim rowpLorvoVexPositionTrnSelectNetProceedSCMtmRow As pLorvoVexPositionTrnSelectNetProceedSCMtmRow = CType(Me.NewRow,pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
                ' The array order must match the column order fixed in InitClass: SCNetProceed,
                ' StockCurrency, FundCurrency, ExchgRate, Mtm, TranProceed. For example, (100.5D,
                ' "ABC", "XYZ", 0.9, 1.2, 90.45D) fills those six columns in turn. A four-letter
                ' code such as "ABCD" throws because both currency columns have MaxLength 3.
                Dim columnValuesArray() As Object = New Object() {SCNetProceed, StockCurrency, FundCurrency, ExchgRate, Mtm, TranProceed}
                ' ExchgRate and Mtm are read-only, yet they can take values here because the row
                ' has not been added. Once it is in the table, edits to those two columns are
                ' refused.
                rowpLorvoVexPositionTrnSelectNetProceedSCMtmRow.ItemArray = columnValuesArray
                ' Adding the row applies the non-null rules on the two proceed columns, then
                ' raises the change events. The returned row is already attached to the table.
                Me.Rows.Add(rowpLorvoVexPositionTrnSelectNetProceedSCMtmRow)
                Return rowpLorvoVexPositionTrnSelectNetProceedSCMtmRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone gets its new instance from CreateInstance. InitVars then points
                ' the clone's fields at the clone's own columns, so they do not keep referring to
                ' the original table's columns.
                Dim cln As pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Returning the typed class, not a plain DataTable, is what lets Clone and similar
                ' base operations cast their result back to this type.
                Return New pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name. A name that is absent leaves its field Nothing
                ' rather than throwing, so renaming a column in InitClass without changing it here
                ' breaks the binding.
                Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnExchgRate = MyBase.Columns("ExchgRate")
                Me.columnMtm = MyBase.Columns("Mtm")
                Me.columnTranProceed = MyBase.Columns("TranProceed")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls sets the column ordinals, which the ItemArray
                ' in AddpLorvoVexPositionTrnSelectNetProceedSCMtmRow depends on.
                Me.columnSCNetProceed = New System.Data.DataColumn("SCNetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                Me.columnStockCurrency = New System.Data.DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnFundCurrency = New System.Data.DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnExchgRate = New System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnMtm = New System.Data.DataColumn("Mtm", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMtm)
                Me.columnTranProceed = New System.Data.DataColumn("TranProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranProceed)
                ' SCNetProceed and TranProceed must hold a value before a row can be added. The
                ' other four columns accept nulls.
                Me.columnSCNetProceed.AllowDBNull = false
                ' Assigning a currency string longer than three characters throws.
                Me.columnStockCurrency.MaxLength = 3
                Me.columnFundCurrency.MaxLength = 3
                ' ExchgRate and Mtm can be set while a row is new, but they reject edits once the
                ' row is part of the table.
                Me.columnExchgRate.ReadOnly = true
                Me.columnMtm.ReadOnly = true
                Me.columnTranProceed.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnSelectNetProceedSCMtmRow() As pLorvoVexPositionTrnSelectNetProceedSCMtmRow
                ' The row comes back detached. It does not appear in Rows or Count until it is
                ' passed to AddpLorvoVexPositionTrnSelectNetProceedSCMtmRow.
                Return CType(Me.NewRow,pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' The base NewRow calls this method, which is why every row in this table is of
                ' the typed row class.
                Return New pLorvoVexPositionTrnSelectNetProceedSCMtmRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type this table holds.
                Return GetType(pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Base handlers run first. The typed event is raised only when something has
                ' subscribed, and e.Row is cast to the typed row class, which holds because all
                ' rows here are created as that class.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectNetProceedSCMtmRowChanged(Me, New pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectNetProceedSCMtmRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Same pattern for the changing event: it fires before the change is committed,
                ' after the base handlers.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectNetProceedSCMtmRowChanging(Me, New pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectNetProceedSCMtmRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised once a row has been marked Deleted, after the base handlers.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeleted(Me, New pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectNetProceedSCMtmRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised before a row is marked Deleted, after the base handlers.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeleting(Me, New pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectNetProceedSCMtmRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTrnSelectNetProceedSCMtmRow(ByVal row As pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
                ' Removes the row from Rows at once rather than marking it Deleted, so the row no
                ' longer appears as a pending delete in the table.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The returned type describes the table as a sequence of wildcard elements plus
                ' two fixed attributes, not as its individual columns.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo supplies the namespace and the full schema that the returned
                ' type refers to.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' so an inline schema may appear.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element from the DataSet diffgram
                ' namespace, which carries the row data.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Both attributes are fixed values. They record the DataSet namespace and the
                ' typed table's class name, so a reader can tell which table type the data belongs
                ' to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema must be present in xs for the returned type to resolve. The
                ' rest of the method decides whether to add it or reuse a matching one.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison runs only when xs already holds at least one schema for the same
                ' target namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate schema is
                        ' written into s2, which is emptied first with SetLength(0).
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared before any bytes are read. For example, a
                            ' candidate that writes 4,012 bytes is skipped at once against a
                            ' 4,000-byte s1, without a byte scan.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads the two streams in step and stops at the first pair of
                                ' differing bytes or when s1 runs out.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The method then
                                ' returns without adding dsSchema, so the same schema is not
                                ' registered twice in xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for this namespace or no candidate matched, so the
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
        Partial Public Class pGetTrnTotFVCostByFundByDateDataTable
            Inherits System.Data.TypedTableBase(Of pGetTrnTotFVCostByFundByDateRow)
            
            ''' <summary>
            ''' Column fields for this table, following the same pattern as the table above.
            ''' </summary>
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnTotCostFC As System.Data.DataColumn
            
            Private columnTotFaceValue As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' Sets the table name, then builds the columns through InitClass between BeginInit
                ' and EndInit, as in the constructor above.
                Me.TableName = "pGetTrnTotFVCostByFundByDate"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                ' Copies the name and settings of an existing table but adds no columns.
                Me.TableName = table.TableName
                ' As in the other table, case sensitivity, locale and namespace are copied only
                ' where they differ from the source DataSet's values, and table.DataSet must not
                ' be Nothing.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied with no comparison against the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Typed counterparts of the base row events, for this table's rows.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTrnTotFVCostByFundByDateRowChanging As pGetTrnTotFVCostByFundByDateRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTrnTotFVCostByFundByDateRowChanged As pGetTrnTotFVCostByFundByDateRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTrnTotFVCostByFundByDateRowDeleting As pGetTrnTotFVCostByFundByDateRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTrnTotFVCostByFundByDateRowDeleted As pGetTrnTotFVCostByFundByDateRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
