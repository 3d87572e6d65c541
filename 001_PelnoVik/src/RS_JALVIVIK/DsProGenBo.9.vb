' Typed ADO.NET table classes nested in the DsProGenBo DataSet, which give typed access to tables
' named after stored procedures. Each table builds its columns once in InitClass when constructed.
' InitVars later re-points the cached column fields by name after cloning or deserialization, so
' both must agree on column names. Base DataTable row notifications are re-raised as typed events
' that carry the typed row. Each GetTypedTableSchema builds a wildcard XML complex type for its
' table and adds the DataSet's schema to the caller's schema set unless a byte-identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pLorvoVexPositionTrnComBrokerExpDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexPositionTrnComBrokerExpRow)
            
            ''' <summary>
            ''' Builds the complex type that describes this table to XML serialization and makes
            ''' sure the DataSet's own schema is present in xs, so the table's content can be
            ''' checked against it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The returned type is only a sequence of wildcards plus two fixed attributes; the
                ' real column layout lives in the DataSet schema registered below.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' First wildcard: zero or more elements from the XML Schema namespace, so an
                ' inline schema may come before the data; Lax checks them only where a declaration
                ' is known.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: at least one element in the diffgram namespace, which is where
                ' the table data itself is carried; MaxOccurs keeps its default.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attribute that ties this type to the DataSet's namespace.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' Fixed attribute that names the typed table class, so a reader can tell which
                ' table type the XML belongs to.
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTrnComBrokerExpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When no schema with the DataSet's target namespace is in xs, the comparison is
                ' skipped and the schema is simply added at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1 and reused for every
                        ' comparison.
                        dsSchema.Write(s1)
                        ' Only schemas that share the target namespace are candidates for being
                        ' the same schema.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops bytes left over from a longer,
                            ' earlier candidate from ending up in the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths rule a candidate out at once; only when both
                            ' serialize to the same size (say 2048 bytes each) are the bytes
                            ' walked one by one.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in lockstep from position 0 and stops at the
                                ' first pair of bytes that differ or when s1 runs out; the empty
                                ' body is deliberate, since ReadByte does the advancing.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, so the type is
                                ' returned and xs is left as it is.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit path,
                        ' including the early Return and any exception thrown by Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched byte for byte; the
                ' DataSet schema is then added to the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_TaxGainsDisposalByFundDataTable
            Inherits System.Data.TypedTableBase(Of sp_TaxGainsDisposalByFundRow)
            
            ''' <summary>
            ''' Cached column references. InitClass fills them on normal construction and InitVars
            ''' fills them after cloning or deserialization; the typed accessors below return these
            ''' fields.
            ''' </summary>
            Private columnDate As System.Data.DataColumn
            
            Private columnFundCode As System.Data.DataColumn
            
            Private columnRptGrp As System.Data.DataColumn
            
            Private columnTotal As System.Data.DataColumn
            
            ''' <summary>
            ''' The table name is set first. InitClass then runs between BeginInit and EndInit, so
            ''' the column additions are treated as one initialization step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_TaxGainsDisposalByFund"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an untyped table, but copies no columns or rows.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ''' DataSet's, so values that match stay inherited. The table must belong to a DataSet,
            ''' because table.DataSet is dereferenced.
            ''' </summary>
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
            
            ''' <summary>
            ''' The base constructor rebuilds the columns from the serialized data, and InitVars
            ''' then binds the cached fields to them by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the field bound by InitClass or InitVars; it is Nothing if neither has bound
            ''' a column named Date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptGrpColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRptGrp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTotal
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count, hidden from property browsers by Browsable(false).
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the base row to the typed row; an out-of-range index throws from the Rows
            ''' collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_TaxGainsDisposalByFundRow
                Get
                    Return CType(Me.Rows(index),sp_TaxGainsDisposalByFundRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events; they are raised only from the On...
            ''' overrides below.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_TaxGainsDisposalByFundRowChanging As sp_TaxGainsDisposalByFundRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_TaxGainsDisposalByFundRowChanged As sp_TaxGainsDisposalByFundRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_TaxGainsDisposalByFundRowDeleting As sp_TaxGainsDisposalByFundRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_TaxGainsDisposalByFundRowDeleted As sp_TaxGainsDisposalByFundRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a typed row, which should have been created by this table's
            ''' Newsp_TaxGainsDisposalByFundRow, to the Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_TaxGainsDisposalByFundRow(ByVal row As sp_TaxGainsDisposalByFundRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. The array order Date, FundCode, RptGrp, Total
            ''' must match the column order created in InitClass, because ItemArray assigns by
            ''' position.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_TaxGainsDisposalByFundRow(ByVal _Date As Date, ByVal FundCode As String, ByVal RptGrp As String, ByVal Total As Double) As sp_TaxGainsDisposalByFundRow
                Dim rowsp_TaxGainsDisposalByFundRow As sp_TaxGainsDisposalByFundRow = CType(Me.NewRow,sp_TaxGainsDisposalByFundRow)
                Dim columnValuesArray() As Object = New Object() {_Date, FundCode, RptGrp, Total}
                ' Values are checked against the column types and limits here, so a FundCode of 16
                ' characters fails the 15-character MaxLength before the row is added.
                rowsp_TaxGainsDisposalByFundRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_TaxGainsDisposalByFundRow)
                Return rowsp_TaxGainsDisposalByFundRow
            End Function
            
            ''' <summary>
            ''' Base Clone produces an instance through CreateInstance and copies the schema;
            ''' InitVars then points the clone's cached fields at the clone's own columns rather
            ''' than leaving them unset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As sp_TaxGainsDisposalByFundDataTable = CType(MyBase.Clone,sp_TaxGainsDisposalByFundDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base DataTable operations such as Clone create this typed class instead of a
            ''' plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New sp_TaxGainsDisposalByFundDataTable()
            End Function
            
            ''' <summary>
            ''' Looks columns up by name, so renaming a column in InitClass without updating these
            ''' strings leaves the matching field as Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnDate = MyBase.Columns("Date")
                Me.columnFundCode = MyBase.Columns("FundCode")
                Me.columnRptGrp = MyBase.Columns("RptGrp")
                Me.columnTotal = MyBase.Columns("Total")
            End Sub
            
            ''' <summary>
            ''' Creates the four columns in the order that sets their ItemArray positions, then
            ''' applies the length and read-only limits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnDate = New System.Data.DataColumn("Date", GetType(Date), Nothing, System.Data.MappingType.Element)
                ' These extended properties record the names the typed accessors use for the Date
                ' column; only this column carries them.
                Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
                Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
                Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
                MyBase.Columns.Add(Me.columnDate)
                Me.columnFundCode = New System.Data.DataColumn("FundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCode)
                Me.columnRptGrp = New System.Data.DataColumn("RptGrp", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptGrp)
                Me.columnTotal = New System.Data.DataColumn("Total", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotal)
                ' Limits: FundCode up to 15 characters, RptGrp up to 6; Total is marked read-only
                ' so ordinary edits to an existing row cannot change it.
                Me.columnFundCode.MaxLength = 15
                Me.columnRptGrp.MaxLength = 6
                Me.columnTotal.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with this table's schema; it stays out of Rows until
            ''' Addsp_TaxGainsDisposalByFundRow is called.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_TaxGainsDisposalByFundRow() As sp_TaxGainsDisposalByFundRow
                Return CType(Me.NewRow,sp_TaxGainsDisposalByFundRow)
            End Function
            
            ''' <summary>
            ''' Called by the base NewRow so that every row this table creates is a
            ''' sp_TaxGainsDisposalByFundRow, which makes the casts in Item and the event overrides
            ''' hold.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New sp_TaxGainsDisposalByFundRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type it holds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_TaxGainsDisposalByFundRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so listeners of the untyped RowChanged event are
            ''' notified before the typed event is raised. The typed event is raised only when it
            ''' has at least one handler.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_TaxGainsDisposalByFundRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_TaxGainsDisposalByFundRowChanged(Me, New sp_TaxGainsDisposalByFundRowChangeEvent(CType(e.Row,sp_TaxGainsDisposalByFundRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for the before-change notification: base first, then the typed Changing
            ''' event if anyone is listening.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_TaxGainsDisposalByFundRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_TaxGainsDisposalByFundRowChanging(Me, New sp_TaxGainsDisposalByFundRowChangeEvent(CType(e.Row,sp_TaxGainsDisposalByFundRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is deleted, and after the base event, wrapping the row and the
            ''' action in the typed argument.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_TaxGainsDisposalByFundRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_TaxGainsDisposalByFundRowDeleted(Me, New sp_TaxGainsDisposalByFundRowChangeEvent(CType(e.Row,sp_TaxGainsDisposalByFundRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion; the typed event follows the base OnRowDeleting call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_TaxGainsDisposalByFundRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_TaxGainsDisposalByFundRowDeleting(Me, New sp_TaxGainsDisposalByFundRowChangeEvent(CType(e.Row,sp_TaxGainsDisposalByFundRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the Rows collection; unlike Delete, this detaches it at once
            ''' instead of marking it for deletion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_TaxGainsDisposalByFundRow(ByVal row As sp_TaxGainsDisposalByFundRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' The schema provider named in this class's XmlSchemaProvider attribute. It follows
            ''' the same steps as the provider above, differing only in the tableTypeName value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance supplies the namespace and schema to compare against
                ' xs.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Optional, unbounded, lax-validated elements from the XML Schema namespace, for
                ' an inline schema.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' A required diffgram-namespace element that carries the row data.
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
                ' The fixed tableTypeName that identifies this table's class.
                attribute2.FixedValue = "sp_TaxGainsDisposalByFundDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison happens only if xs already holds schemas for the DataSet's target
                ' namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is cleared before each candidate is written, so earlier bytes do
                            ' not linger.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal byte length is the cheap first test before the byte-by-byte
                            ' walk.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together until s1 is exhausted or a
                                ' differing byte is read.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' If s1 was read to its end, the candidate is treated as already
                                ' registered and the type is returned without changing xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed in Finally, whether the loop returns early or an
                        ' exception escapes.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Adds the DataSet schema when no matching candidate was found.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetFinYearStartDataTable
            Inherits System.Data.TypedTableBase(Of sp_GetFinYearStartRow)
            
            ''' <summary>
            ''' Cached reference to the single YearStart column. It is set when the table is
            ''' constructed and rebound by name by InitVars after deserialization.
            ''' </summary>
            Private columnYearStart As System.Data.DataColumn
            
            ''' <summary>
            ''' Names the table, then runs InitClass inside BeginInit and EndInit so the column
            ''' setup is one initialization step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetFinYearStart"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table settings, not columns or rows. CaseSensitive, Locale and Namespace
            ''' are taken only when they differ from the source table's DataSet, which must not be
            ''' Nothing.
            ''' </summary>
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
            
            ''' <summary>
            ''' After the base constructor restores the serialized table, InitVars re-points the
            ''' cached column field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached YearStart column field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YearStartColumn() As System.Data.DataColumn
                Get
                    Return Me.columnYearStart
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
