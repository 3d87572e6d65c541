' Defines two strongly typed tables inside the DsProGenBo DataSet. Each table makes every row it
' creates its typed row class, and forwards the base DataTable row notifications as typed events
' carrying that row. The fund-list table builds its two columns in InitClass when constructed, and
' re-reads them by name in InitVars after cloning or deserialization. Its accessors and
' row-building helpers depend on those cached column fields. The schema function describes the
' table to XML serialization, and adds the DataSet's schema to the caller's schema set only when
' no byte-identical copy of it is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a fresh row, such as from NewRow or
            ''' while loading, so every row in this table is the typed row class; the casts in the
            ''' event overrides below depend on that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New pLorvoVexSettlementTrnSelectTotRoundingAdjRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row type to the base table and must name the same class that
            ''' NewRowFromBuilder creates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first, so the table's plain RowChanged handlers run before the
            ''' typed event is raised with the same row and action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent pLorvoVexSettlementTrnSelectTotRoundingAdjRowChanged(Me, New pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectTotRoundingAdjRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the change is committed, with the row cast to the typed class and the
            ''' action passed through unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pLorvoVexSettlementTrnSelectTotRoundingAdjRowChanging(Me, New pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectTotRoundingAdjRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Typed counterpart of RowDeleted, raised after the base handlers have run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeleted(Me, New pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectTotRoundingAdjRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Typed counterpart of RowDeleting, raised before the deletion takes effect.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeleting(Me, New pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectTotRoundingAdjRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of marking it
            ''' Deleted, so the row does not stay in the table as a pending deletion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexSettlementTrnSelectTotRoundingAdjRow(ByVal row As pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds a complex type that describes the table for XML serialization: any number of
            ''' XML Schema elements, followed by one diffgram element, plus two fixed attributes
            ''' naming the DataSet namespace and this table type. It also makes sure the caller's
            ''' schema set holds the DataSet schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts elements from the XML Schema namespace, which is
                ' where an inline schema would sit ahead of the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum, so the
                ' wildcard allows zero to unlimited schema elements.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard content only when a matching declaration is
                ' known, and accepts it otherwise.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard matches the diffgram element that carries the row data;
                ' MinOccurs 1 makes it required, and MaxOccurs keeps its default of 1.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the namespace and table type name as attribute values lets a reader tell
                ' which DataSet namespace and typed table the content belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's own schema is what gets compared against, or added to, the
                ' caller's set below.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only if the set already holds schemas with the same
                ' target namespace; otherwise control falls straight to the Add at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written to s1 once, and each candidate schema in
                        ' the set is then written to s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops bytes left from a longer
                            ' earlier candidate from mixing into the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The length check is a cheap filter; for example, a 100-byte s1
                            ' against a 98-byte candidate is skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                ' Both streams must be rewound after writing, or the byte loop
                                ' would start at the end of each stream and read nothing.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Compares the two streams one byte at a time and stops at the
                                ' first differing pair or when s1 is exhausted.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 returns the type without adding the
                                ' schema again, so repeated calls do not pile up copies in the
                                ' set.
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
                ' Runs when the namespace was absent from the set or no candidate passed the
                ' comparison.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionMstHstSelectActiveFundListDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectActiveFundListRow)
            
            ''' <summary>
            ''' The column fields are set by InitClass when the table is constructed and by InitVars
            ''' after cloning or deserialization; the column properties and the row class read them,
            ''' so they must not be left Nothing.
            ''' </summary>
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnUTFlag As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is assigned before the columns are built, and BeginInit and
                ' EndInit bracket the column setup in InitClass.
                MyBase.New
                Me.TableName = "pLorvoVexPositionMstHstSelectActiveFundList"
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
                ' Locales are compared by their string names, not as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                ' This constructor neither builds columns nor calls InitVars, so the column fields
                ' stay Nothing until InitVars runs.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data, and
                ' InitVars then binds the cached fields to those restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUTFlag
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectActiveFundListRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectActiveFundListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the DataTable row events and are raised only from the
            ''' On-overrides below.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectActiveFundListRowChanging As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectActiveFundListRowChanged As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectActiveFundListRowDeleting As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectActiveFundListRowDeleted As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectActiveFundListRow(ByVal row As pLorvoVexPositionMstHstSelectActiveFundListRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionMstHstSelectActiveFundListRow(ByVal qFundCode As String, ByVal UTFlag As Short) As pLorvoVexPositionMstHstSelectActiveFundListRow
                Dim rowpLorvoVexPositionMstHstSelectActiveFundListRow As pLorvoVexPositionMstHstSelectActiveFundListRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectActiveFundListRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, UTFlag}
                rowpLorvoVexPositionMstHstSelectActiveFundListRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexPositionMstHstSelectActiveFundListRow)
                Return rowpLorvoVexPositionMstHstSelectActiveFundListRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone creates the copy through CreateInstance, which is why the cast
                ' holds; InitVars then points the copy's fields at its own columns rather than
                ' leaving them unset.
                Dim cln As pLorvoVexPositionMstHstSelectActiveFundListDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectActiveFundListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New pLorvoVexPositionMstHstSelectActiveFundListDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnUTFlag = MyBase.Columns("UTFlag")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnUTFlag = New System.Data.DataColumn("UTFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFlag)
                ' qFundCode must hold a value and is limited to 15 characters, while UTFlag has
                ' neither rule and may be DBNull.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectActiveFundListRow() As pLorvoVexPositionMstHstSelectActiveFundListRow
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectActiveFundListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New pLorvoVexPositionMstHstSelectActiveFundListRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexPositionMstHstSelectActiveFundListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent pLorvoVexPositionMstHstSelectActiveFundListRowChanged(Me, New pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectActiveFundListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pLorvoVexPositionMstHstSelectActiveFundListRowChanging(Me, New pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectActiveFundListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pLorvoVexPositionMstHstSelectActiveFundListRowDeleted(Me, New pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectActiveFundListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pLorvoVexPositionMstHstSelectActiveFundListRowDeleting(Me, New pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectActiveFundListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionMstHstSelectActiveFundListRow(ByVal row As pLorvoVexPositionMstHstSelectActiveFundListRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
