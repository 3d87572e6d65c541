' Two in-memory tables are defined as nested parts of the DsProAgyBo dataset: a charge-code table
' keyed by qChargeCode, and a two-column sales-charge result table. Each charge-code row carries a
' Maximum and a Minimum, four tiers of fixed amount, threshold and rate, and who keyed it in and
' when. InitClass builds the columns in a fixed order, and the add-by-values method fills a row by
' that same position. InitVars rebinds the column fields by name whenever a table is cloned or
' deserialized. Row creation goes through NewRow and NewRowFromBuilder, so every row is the typed
' row class, and row events from the base table are passed on as typed events.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _AgentChargeCodeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentChargeCodeCalsavoRow)
            
            ''' <summary>
            ''' Raised after a row of this table has been deleted, from OnRowDeleted, once the base
            ''' handling is done.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentChargeCodeCalsavoRowDeleted As _AgentChargeCodeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row already built by New_AgentChargeCodeCalsavoRow. Rows.Add checks the
            ''' constraints set in InitClass, so a null in a non-null column or a repeated
            ''' qChargeCode makes the add throw and leaves the table unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_AgentChargeCodeCalsavoRow(ByVal row As _AgentChargeCodeCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call, and returns the attached row. Because
            ''' every column is non-null, there is no overload that leaves a column out.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_AgentChargeCodeCalsavoRow( _
                        ByVal qChargeCode As String,  _
                        ByVal Description As String,  _
                        ByVal Maximum As Double,  _
                        ByVal Minimum As Double,  _
                        ByVal FixAmt1 As Decimal,  _
                        ByVal ThresholdAmt1 As Decimal,  _
                        ByVal ChargeRate1 As Double,  _
                        ByVal FixAmt2 As Decimal,  _
                        ByVal ThresholdAmt2 As Decimal,  _
                        ByVal ChargeRate2 As Double,  _
                        ByVal FixAmt3 As Decimal,  _
                        ByVal ThresholdAmt3 As Decimal,  _
                        ByVal ChargeRate3 As Double,  _
                        ByVal FixAmt4 As Decimal,  _
                        ByVal ThresholdAmt4 As Decimal,  _
                        ByVal ChargeRate4 As Double,  _
                        ByVal KeyInBy As String,  _
                        ByVal KeyInDate As Date) As _AgentChargeCodeCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so this cast to the typed row always
                ' succeeds.
                Dim row_AgentChargeCodeCalsavoRow As _AgentChargeCodeCalsavoRow = CType(Me.NewRow,_AgentChargeCodeCalsavoRow)
                ' Positions must match the column order from InitClass: index 0 is qChargeCode,
                ' index 4 is FixAmt1, index 6 is ChargeRate1 and index 17 is KeyInDate. Swapping
                ' two arguments of the same type, such as FixAmt1 and ThresholdAmt1, goes into the
                ' wrong column with no error.
                Dim columnValuesArray() As Object = New Object() {qChargeCode, Description, Maximum, Minimum, FixAmt1, ThresholdAmt1, ChargeRate1, FixAmt2, ThresholdAmt2, ChargeRate2, FixAmt3, ThresholdAmt3, ChargeRate3, FixAmt4, ThresholdAmt4, ChargeRate4, KeyInBy, KeyInDate}
                ' Each value is converted to its column's type as it is assigned. A qChargeCode
                ' longer than 5 characters or a Description longer than 500 is rejected here,
                ' before the row is added.
                row_AgentChargeCodeCalsavoRow.ItemArray = columnValuesArray
                ' A duplicate qChargeCode fails here, on the unique primary-key constraint.
                Me.Rows.Add(row_AgentChargeCodeCalsavoRow)
                Return row_AgentChargeCodeCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks a row up by its key. This works only because InitClass makes qChargeCode the
            ''' primary key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqChargeCode(ByVal qChargeCode As String) As _AgentChargeCodeCalsavoRow
                ' Rows.Find returns Nothing when no row has this key, so callers must check the
                ' result before using it.
                Return CType(Me.Rows.Find(New Object() {qChargeCode}),_AgentChargeCodeCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Copies the schema into a new instance made through CreateInstance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As _AgentChargeCodeCalsavoDataTable = CType(MyBase.Clone,_AgentChargeCodeCalsavoDataTable)
                ' Points the clone's column fields at the clone's own columns by name, so its
                ' typed accessors do not keep referring to the columns of the original table.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this when it needs a fresh instance, for example in Clone,
            ''' so that the copy is of this typed class and not a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _AgentChargeCodeCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Called after Clone and after deserialization, when the columns already exist but the
            ''' fields do not point at them. Each lookup is by name, and a name that is not in
            ''' Columns leaves its field Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqChargeCode = MyBase.Columns("qChargeCode")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnMaximum = MyBase.Columns("Maximum")
                Me.columnMinimum = MyBase.Columns("Minimum")
                Me.columnFixAmt1 = MyBase.Columns("FixAmt1")
                Me.columnThresholdAmt1 = MyBase.Columns("ThresholdAmt1")
                Me.columnChargeRate1 = MyBase.Columns("ChargeRate1")
                Me.columnFixAmt2 = MyBase.Columns("FixAmt2")
                Me.columnThresholdAmt2 = MyBase.Columns("ThresholdAmt2")
                Me.columnChargeRate2 = MyBase.Columns("ChargeRate2")
                Me.columnFixAmt3 = MyBase.Columns("FixAmt3")
                Me.columnThresholdAmt3 = MyBase.Columns("ThresholdAmt3")
                Me.columnChargeRate3 = MyBase.Columns("ChargeRate3")
                Me.columnFixAmt4 = MyBase.Columns("FixAmt4")
                Me.columnThresholdAmt4 = MyBase.Columns("ThresholdAmt4")
                Me.columnChargeRate4 = MyBase.Columns("ChargeRate4")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            ''' <summary>
            ''' Creates the eighteen columns and their rules. This runs when a new table is built,
            ''' as opposed to InitVars, which only finds columns that already exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes their ItemArray positions, which
                ' Add_AgentChargeCodeCalsavoRow fills by position.
                Me.columnqChargeCode = New Global.System.Data.DataColumn("qChargeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' A column joins the collection in the order of its Add call, and that order sets
                ' its index in ItemArray.
                MyBase.Columns.Add(Me.columnqChargeCode)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnMaximum = New Global.System.Data.DataColumn("Maximum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaximum)
                Me.columnMinimum = New Global.System.Data.DataColumn("Minimum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinimum)
                Me.columnFixAmt1 = New Global.System.Data.DataColumn("FixAmt1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixAmt1)
                Me.columnThresholdAmt1 = New Global.System.Data.DataColumn("ThresholdAmt1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnThresholdAmt1)
                Me.columnChargeRate1 = New Global.System.Data.DataColumn("ChargeRate1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnChargeRate1)
                Me.columnFixAmt2 = New Global.System.Data.DataColumn("FixAmt2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixAmt2)
                Me.columnThresholdAmt2 = New Global.System.Data.DataColumn("ThresholdAmt2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnThresholdAmt2)
                Me.columnChargeRate2 = New Global.System.Data.DataColumn("ChargeRate2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnChargeRate2)
                Me.columnFixAmt3 = New Global.System.Data.DataColumn("FixAmt3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixAmt3)
                Me.columnThresholdAmt3 = New Global.System.Data.DataColumn("ThresholdAmt3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnThresholdAmt3)
                Me.columnChargeRate3 = New Global.System.Data.DataColumn("ChargeRate3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnChargeRate3)
                Me.columnFixAmt4 = New Global.System.Data.DataColumn("FixAmt4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixAmt4)
                Me.columnThresholdAmt4 = New Global.System.Data.DataColumn("ThresholdAmt4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnThresholdAmt4)
                Me.columnChargeRate4 = New Global.System.Data.DataColumn("ChargeRate4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnChargeRate4)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The last argument, True, makes this constraint the table's primary key, which is
                ' what Rows.Find in FindByqChargeCode relies on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqChargeCode}, true))
                ' As the key column, qChargeCode can be neither null nor repeated, so two rows can
                ' never share a code.
                Me.columnqChargeCode.AllowDBNull = false
                Me.columnqChargeCode.Unique = true
                ' A code is at most 5 characters, so assigning a 6-character string to this column
                ' throws.
                Me.columnqChargeCode.MaxLength = 5
                Me.columnDescription.AllowDBNull = false
                ' Descriptions are capped at 500 characters.
                Me.columnDescription.MaxLength = 500
                ' Every column below is non-null. A row from New_AgentChargeCodeCalsavoRow must have
                ' all eighteen values set before Rows.Add, or the add throws
                ' NoNullAllowedException.
                Me.columnMaximum.AllowDBNull = false
                ' Minimum and Maximum are Double columns, while the fixed and threshold amounts
                ' are Decimal. Values passed in are converted to those types when the row's
                ' ItemArray is set.
                Me.columnMinimum.AllowDBNull = false
                Me.columnFixAmt1.AllowDBNull = false
                Me.columnThresholdAmt1.AllowDBNull = false
                Me.columnChargeRate1.AllowDBNull = false
                Me.columnFixAmt2.AllowDBNull = false
                Me.columnThresholdAmt2.AllowDBNull = false
                Me.columnChargeRate2.AllowDBNull = false
                Me.columnFixAmt3.AllowDBNull = false
                Me.columnThresholdAmt3.AllowDBNull = false
                Me.columnChargeRate3.AllowDBNull = false
                Me.columnFixAmt4.AllowDBNull = false
                Me.columnThresholdAmt4.AllowDBNull = false
                Me.columnChargeRate4.AllowDBNull = false
                ' KeyInBy is required and limited to 50 characters, and KeyInDate below is also
                ' required, so every row records who entered it and when.
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached row: it is not in Rows, and Find and Count do not see it, until
            ''' it is passed to Add_AgentChargeCodeCalsavoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_AgentChargeCodeCalsavoRow() As _AgentChargeCodeCalsavoRow
                Return CType(Me.NewRow,_AgentChargeCodeCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The hook that makes NewRow produce the typed row class instead of a plain DataRow,
            ''' which the casts in this class depend on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New _AgentChargeCodeCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class as this table's row type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_AgentChargeCodeCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Runs the base handling first, then raises the typed Changed event with the same row
            ''' and action, cast to the typed row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent _AgentChargeCodeCalsavoRowChanged(Me, New _AgentChargeCodeCalsavoRowChangeEvent(CType(e.Row,_AgentChargeCodeCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed. The base call runs first, so handlers of the
            ''' untyped event see the change before typed handlers do.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent _AgentChargeCodeCalsavoRowChanging(Me, New _AgentChargeCodeCalsavoRowChangeEvent(CType(e.Row,_AgentChargeCodeCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged, for rows that have finished being deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent _AgentChargeCodeCalsavoRowDeleted(Me, New _AgentChargeCodeCalsavoRowChangeEvent(CType(e.Row,_AgentChargeCodeCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a row is deleted, after the base handling, with the row passed as the
            ''' typed row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent _AgentChargeCodeCalsavoRowDeleting(Me, New _AgentChargeCodeCalsavoRowChangeEvent(CType(e.Row,_AgentChargeCodeCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Takes the row out of the collection for good, unlike calling Delete on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_AgentChargeCodeCalsavoRow(ByVal row As _AgentChargeCodeCalsavoRow)
                ' Rows.Remove works like Delete followed by AcceptChanges, so no Deleted-state row
                ' is left behind for a later update to send.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Gives XML serialization the schema for this table on its own, and makes sure the
            ''' dataset's full schema is in the schema set that is passed in.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The complex type returned takes any XSD content plus a diffgram section, and
                ' carries the dataset namespace and table type name as fixed attributes.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset is made only to read its Namespace and its serializable schema.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' First wildcard: zero or more elements from the XSD namespace, with lax
                ' validation, where the inline schema goes.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Second wildcard: exactly one required element from the diffgram namespace, which
                ' holds the row data.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixes the namespace attribute to the dataset's namespace, so a reader can match
                ' the table to its dataset.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_AgentChargeCodeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This is the schema that is added to xs unless a matching one is already there.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Skips the comparison entirely when no schema with this target namespace is in
                ' the set yet.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written to s1 only once, and each candidate in the
                        ' set is compared against these bytes.
                        dsSchema.Write(s1)
                        ' Walks every schema in the set that shares the dataset schema's target
                        ' namespace.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate, so it is emptied before the next
                            ' schema is written into it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A quick length check. Only schemas whose serialized form is the same
                            ' size are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams one byte at a time and stops at the first
                                ' pair that differs or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the scan ends with s1 at its end, the schemas are treated
                                ' as the same, and the type is returned without adding a duplicate
                                ' schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every path, including the early return from
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in the set matched the dataset schema, including when one
                ' with the same namespace but different bytes was found. Both cases add the
                ' schema.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spCalcCapitalInjSalesChargeDataTable
            Inherits Global.System.Data.TypedTableBase(Of spCalcCapitalInjSalesChargeRow)
            
            ''' <summary>
            ''' Field backing SalesChargeColumn, bound to the column by name in InitVars.
            ''' </summary>
            Private columnSalesCharge As Global.System.Data.DataColumn
            
            Private columnSalesChargeTax As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty result table named spCalcCapitalInjSalesCharge and creates its
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spCalcCapitalInjSalesCharge"
                ' InitClass runs between BeginInit and EndInit, so the table finishes its setup
                ' only after all the columns are in place.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from another table, not its columns or rows.
            ''' Reading table.DataSet means the source table must belong to a dataset, or this
            ''' throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when the source table differs from its dataset.
                ' When they match, this table keeps its own setting instead of fixing the
                ' dataset's value.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names, and the locale is copied only when the
                ' table's differs from the dataset's.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same rule: it is set only when the source table overrides
                ' its dataset's namespace.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whether or not they match the
                ' dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when restoring from serialized data. The base constructor rebuilds the columns,
            ''' and InitVars then binds the fields to them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Gives callers the SalesCharge column object, for example to read values through it
            ''' or bind to it, without looking it up by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SalesChargeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSalesCharge
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SalesChargeTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSalesChargeTax
                End Get
            End Property
            
            ''' <summary>
            ''' The number of attached rows. Rows made with NewRow but not yet added are not
            ''' counted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Positional access to an attached row, cast to the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spCalcCapitalInjSalesChargeRow
                Get
                    ' An index below 0 or not below Count throws, as the Rows indexer does.
                    Return CType(Me.Rows(index),spCalcCapitalInjSalesChargeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a change to one of this table's rows is committed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCalcCapitalInjSalesChargeRowChanging As spCalcCapitalInjSalesChargeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCalcCapitalInjSalesChargeRowChanged As spCalcCapitalInjSalesChargeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before one of this table's rows is deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCalcCapitalInjSalesChargeRowDeleting As spCalcCapitalInjSalesChargeRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
