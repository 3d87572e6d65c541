' Defines two typed tables nested in the DsProGenFo dataset. The first holds ValueDate and
' ProductMarketValue pairs, and the second exposes qFieldName, Description, KeyInDate and KeyInBy
' columns. Rows of the first table come from NewRow or its Add overloads. The base DataTable
' builds them through NewRowFromBuilder, so they are the typed row class, and each row
' notification is re-raised as a typed event after the base handlers have run. Column fields are
' filled by InitClass when a table is built, and re-bound by name through InitVars after cloning
' or deserialization. GetTypedTableSchema supplies the XML schema used for serialization, adding
' the dataset schema to the caller's set unless its byte comparison finds a copy already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenFo
        Inherits System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexNavTwrrHstProductMarketValueChartDataRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base DataTable.RowChanged notification has run;
            ''' the handler gets the row already cast to the typed row class together with the
            ''' DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexNavTwrrHstProductMarketValueChartDataRowChanged As pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting, before the row is marked deleted and after the base
            ''' RowDeleting notification.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexNavTwrrHstProductMarketValueChartDataRowDeleting As pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after deletion, when the row's state is Deleted; reading its current values
            ''' from a handler throws, but its Original version can still be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexNavTwrrHstProductMarketValueChartDataRowDeleted As pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row built with NewpLorvoVexNavTwrrHstProductMarketValueChartDataRow;
            ''' Rows.Add throws if the row already belongs to a table and enforces the column rules
            ''' set in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexNavTwrrHstProductMarketValueChartDataRow(ByVal row As pLorvoVexNavTwrrHstProductMarketValueChartDataRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and appends a row in one call and returns it so the caller keeps a
            ''' reference to the stored row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexNavTwrrHstProductMarketValueChartDataRow( _
                        ByVal ValueDate As Date,  _
                        ByVal ProductMarketValue As Decimal) As pLorvoVexNavTwrrHstProductMarketValueChartDataRow
                Dim rowpLorvoVexNavTwrrHstProductMarketValueChartDataRow As pLorvoVexNavTwrrHstProductMarketValueChartDataRow = CType(Me.NewRow,pLorvoVexNavTwrrHstProductMarketValueChartDataRow)
                Dim columnValuesArray() As Object = New Object() {ValueDate, ProductMarketValue}
                ' ItemArray assigns by position, ValueDate first and ProductMarketValue second,
                ' matching the order InitClass adds the columns; passing a date d and 1250.50
                ' yields ItemArray {d, 1250.50}, and reordering the columns would shift both
                ' values.
                rowpLorvoVexNavTwrrHstProductMarketValueChartDataRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexNavTwrrHstProductMarketValueChartDataRow)
                Return rowpLorvoVexNavTwrrHstProductMarketValueChartDataRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable = CType(MyBase.Clone,pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnProductMarketValue = MyBase.Columns("ProductMarketValue")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnValueDate = New System.Data.DataColumn("ValueDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnProductMarketValue = New System.Data.DataColumn("ProductMarketValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProductMarketValue)
                ' Adding a row whose ValueDate is DBNull fails with NoNullAllowedException;
                ' ProductMarketValue has no such restriction.
                Me.columnValueDate.AllowDBNull = false
                Me.columnProductMarketValue.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexNavTwrrHstProductMarketValueChartDataRow() As pLorvoVexNavTwrrHstProductMarketValueChartDataRow
                Return CType(Me.NewRow,pLorvoVexNavTwrrHstProductMarketValueChartDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New pLorvoVexNavTwrrHstProductMarketValueChartDataRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexNavTwrrHstProductMarketValueChartDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexNavTwrrHstProductMarketValueChartDataRowChanged(Me, New pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEvent(CType(e.Row,pLorvoVexNavTwrrHstProductMarketValueChartDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexNavTwrrHstProductMarketValueChartDataRowChanging(Me, New pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEvent(CType(e.Row,pLorvoVexNavTwrrHstProductMarketValueChartDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexNavTwrrHstProductMarketValueChartDataRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexNavTwrrHstProductMarketValueChartDataRowDeleted(Me, New pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEvent(CType(e.Row,pLorvoVexNavTwrrHstProductMarketValueChartDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexNavTwrrHstProductMarketValueChartDataRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexNavTwrrHstProductMarketValueChartDataRowDeleting(Me, New pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEvent(CType(e.Row,pLorvoVexNavTwrrHstProductMarketValueChartDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexNavTwrrHstProductMarketValueChartDataRow(ByVal row As pLorvoVexNavTwrrHstProductMarketValueChartDataRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance supplies the namespace for the fixed attribute and
                ' the serializable schema compared and added below.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' First particle: zero or more elements from the XML Schema namespace, validated
                ' laxly; Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second particle: exactly one element, since MaxOccurs keeps its default of 1,
                ' from the diffgram namespace, the format DataSet uses to carry row data and row
                ' state.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes identify the dataset namespace
                ' and the concrete table class for the serialized table.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas already registered under the dataset's target namespace are
                ' candidates; when there are none, the comparison is skipped and the schema is
                ' added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both streams are closed in the Finally block, including when a match returns
                    ' early from inside the loop.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Emptying s2 before each candidate keeps bytes from a longer earlier
                            ' schema out of the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first, and only equal-length candidates are
                            ' read byte by byte; for two 500-byte schemas the loop reads pairs
                            ' until a pair differs or s1.Position reaches 500.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match: the existing schema
                                ' stays and the type is returned without adding a second copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate matched or none existed, so the dataset schema is
                ' added before returning.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoDORDAVIOUploadFieldCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of FoDORDAVIOUploadFieldCalsavoRow)
            
            ''' <summary>
            ''' TableName is set first, then InitClass runs between BeginInit and EndInit so column
            ''' setup is treated as one initialization of the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FoDORDAVIOUploadFieldCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from another table; no columns or rows are copied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when they differ from the
                ' source's dataset, so matching values stay inherited from whichever dataset this
                ' table joins. table.DataSet is dereferenced without a check, so the source table
                ' must belong to a DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from the serialized data before InitVars
                ' is called.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFieldNameColumn() As System.Data.DataColumn
                Get
                    ' Returns the stored column field directly rather than looking the column up
                    ' by name on each call.
                    Return Me.columnqFieldName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Hidden from property browsers by Browsable(false); this equals Rows.Count,
                    ' so rows marked Deleted but not yet accepted are still counted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOUploadFieldCalsavoRow
                Get
                    ' Indexes Rows by position, so an index outside 0 to Count minus 1 throws from
                    ' DataRowCollection instead of returning Nothing.
                    Return CType(Me.Rows(index),FoDORDAVIOUploadFieldCalsavoRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOUploadFieldCalsavoRowChanging As FoDORDAVIOUploadFieldCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOUploadFieldCalsavoRowChanged As FoDORDAVIOUploadFieldCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOUploadFieldCalsavoRowDeleting As FoDORDAVIOUploadFieldCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
