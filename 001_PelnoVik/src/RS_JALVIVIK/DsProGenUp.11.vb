' Holds typed in-memory tables nested in a DataSet: one keeps one journal mapping per pair of a
' UPricingColName value and a JournalGrp value, and the other carries an MNAV column. Rows are
' made through NewRow, which routes into NewRowFromBuilder so every row is a typed row, then added
' through the Add overloads and found again through Rows.Find on the two-column primary key set in
' InitClass. InitClass builds the columns and constraints when a table is constructed; InitVars
' rebinds the column fields by name after Clone or deserialization, so the names in both must
' match. Row change and delete notifications run the base handlers first, then raise typed events
' only when something is subscribed. GetTypedTableSchema supplies the XML schema for serialization
' and adds the DataSet's schema to the caller's set only when no byte-identical copy is already
' registered.
Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits Global.System.Data.DataSet
        
        Partial Public Class BoAAAUPricingJournalCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAUPricingJournalCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, after the base handler and before the row leaves the
            ''' table, with the typed row and the action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAUPricingJournalCalsavoRowDeleting As BoAAAUPricingJournalCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the deletion has happened; handlers get the same typed
            ''' row and action as the Deleting event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAUPricingJournalCalsavoRowDeleted As BoAAAUPricingJournalCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built elsewhere; Rows.Add rejects a row that already belongs to a table,
            ''' a duplicate key pair, or a null in any column, since every column disallows nulls.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAUPricingJournalCalsavoRow(ByVal row As BoAAAUPricingJournalCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. The 18 arguments are matched to columns purely by
            ''' position, so UPricingColName goes to ordinal 0, Description to ordinal 3 and
            ''' JournalGrp to ordinal 4; swapping two String arguments compiles fine but stores the
            ''' values in the wrong columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAUPricingJournalCalsavoRow( _
                        ByVal UPricingColName As String,  _
                        ByVal DebitGLCode As String,  _
                        ByVal CreditGLCode As String,  _
                        ByVal Description As String,  _
                        ByVal JournalGrp As String,  _
                        ByVal GSTFlag As Boolean,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal GSTDebitGLCode As String,  _
                        ByVal GSTCreditGLCode As String,  _
                        ByVal GSTFlagField As String,  _
                        ByVal SvcNGSTDebitGLCode As String,  _
                        ByVal SvcNGSTCreditGLCode As String,  _
                        ByVal UPricingGSTColName As String,  _
                        ByVal MCJournalFlag As Boolean,  _
                        ByVal MCRExtColName As String,  _
                        ByVal MCRExtGSTColName As String,  _
                        ByVal UPParamFeeAcrType As String) As BoAAAUPricingJournalCalsavoRow
                Dim rowBoAAAUPricingJournalCalsavoRow As BoAAAUPricingJournalCalsavoRow = CType(Me.NewRow,BoAAAUPricingJournalCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {UPricingColName, DebitGLCode, CreditGLCode, Description, JournalGrp, GSTFlag, KeyInDate, KeyInBy, GSTDebitGLCode, GSTCreditGLCode, GSTFlagField, SvcNGSTDebitGLCode, SvcNGSTCreditGLCode, UPricingGSTColName, MCJournalFlag, MCRExtColName, MCRExtGSTColName, UPParamFeeAcrType}
                ' Assigning ItemArray sets every column at once and checks each value against its
                ' column's type and MaxLength, so a JournalGrp of four characters fails here,
                ' before the row reaches the table.
                rowBoAAAUPricingJournalCalsavoRow.ItemArray = columnValuesArray
                ' The primary-key constraint is checked here: a second row with the same
                ' UPricingColName and JournalGrp pair raises a ConstraintException, and the table
                ' keeps only the first.
                Me.Rows.Add(rowBoAAAUPricingJournalCalsavoRow)
                Return rowBoAAAUPricingJournalCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks a row up by primary key, passing the values in the constraint's column order
            ''' (UPricingColName, then JournalGrp). It returns Nothing when no row has that pair,
            ''' and depends on the primary key created in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByUPricingColNameJournalGrp(ByVal UPricingColName As String, ByVal JournalGrp As String) As BoAAAUPricingJournalCalsavoRow
                Return CType(Me.Rows.Find(New Object() {UPricingColName, JournalGrp}),BoAAAUPricingJournalCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's structure without its rows; InitVars then looks the columns up by
            ''' name on the copy, so the copy's column fields point at its own columns and not at
            ''' those of the source table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As BoAAAUPricingJournalCalsavoDataTable = CType(MyBase.Clone,BoAAAUPricingJournalCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this when it needs a fresh table of the same kind, such as
            ''' during Clone, so copies stay this typed class and keep producing typed rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New BoAAAUPricingJournalCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every column field to the column of the same name already in the collection.
            ''' A name lookup that finds nothing yields Nothing, so renaming a column in InitClass
            ''' without renaming it here leaves that field empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnUPricingColName = MyBase.Columns("UPricingColName")
                Me.columnDebitGLCode = MyBase.Columns("DebitGLCode")
                Me.columnCreditGLCode = MyBase.Columns("CreditGLCode")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnJournalGrp = MyBase.Columns("JournalGrp")
                Me.columnGSTFlag = MyBase.Columns("GSTFlag")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnGSTDebitGLCode = MyBase.Columns("GSTDebitGLCode")
                Me.columnGSTCreditGLCode = MyBase.Columns("GSTCreditGLCode")
                Me.columnGSTFlagField = MyBase.Columns("GSTFlagField")
                Me.columnSvcNGSTDebitGLCode = MyBase.Columns("SvcNGSTDebitGLCode")
                Me.columnSvcNGSTCreditGLCode = MyBase.Columns("SvcNGSTCreditGLCode")
                Me.columnUPricingGSTColName = MyBase.Columns("UPricingGSTColName")
                Me.columnMCJournalFlag = MyBase.Columns("MCJournalFlag")
                Me.columnMCRExtColName = MyBase.Columns("MCRExtColName")
                Me.columnMCRExtGSTColName = MyBase.Columns("MCRExtGSTColName")
                Me.columnUPParamFeeAcrType = MyBase.Columns("UPParamFeeAcrType")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Columns.Add calls fixes each column's ordinal. The positional
                ' array in AddBoAAAUPricingJournalCalsavoRow depends on that order.
                Me.columnUPricingColName = New Global.System.Data.DataColumn("UPricingColName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPricingColName)
                Me.columnDebitGLCode = New Global.System.Data.DataColumn("DebitGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitGLCode)
                Me.columnCreditGLCode = New Global.System.Data.DataColumn("CreditGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditGLCode)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnJournalGrp = New Global.System.Data.DataColumn("JournalGrp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJournalGrp)
                Me.columnGSTFlag = New Global.System.Data.DataColumn("GSTFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTFlag)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnGSTDebitGLCode = New Global.System.Data.DataColumn("GSTDebitGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTDebitGLCode)
                Me.columnGSTCreditGLCode = New Global.System.Data.DataColumn("GSTCreditGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTCreditGLCode)
                Me.columnGSTFlagField = New Global.System.Data.DataColumn("GSTFlagField", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTFlagField)
                Me.columnSvcNGSTDebitGLCode = New Global.System.Data.DataColumn("SvcNGSTDebitGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSvcNGSTDebitGLCode)
                Me.columnSvcNGSTCreditGLCode = New Global.System.Data.DataColumn("SvcNGSTCreditGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSvcNGSTCreditGLCode)
                Me.columnUPricingGSTColName = New Global.System.Data.DataColumn("UPricingGSTColName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPricingGSTColName)
                Me.columnMCJournalFlag = New Global.System.Data.DataColumn("MCJournalFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMCJournalFlag)
                Me.columnMCRExtColName = New Global.System.Data.DataColumn("MCRExtColName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMCRExtColName)
                Me.columnMCRExtGSTColName = New Global.System.Data.DataColumn("MCRExtGSTColName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMCRExtGSTColName)
                Me.columnUPParamFeeAcrType = New Global.System.Data.DataColumn("UPParamFeeAcrType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPParamFeeAcrType)
                ' Passing True makes this unique constraint the table's primary key, which is what
                ' Rows.Find in FindByUPricingColNameJournalGrp searches. Both key columns are also
                ' made non-null below.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUPricingColName, Me.columnJournalGrp}, true))
                ' Each MaxLength bounds the string length a value may have; for example, the GL
                ' code columns take at most 6 characters and JournalGrp at most 3. No column below
                ' allows nulls, and none is given a default value.
                Me.columnUPricingColName.AllowDBNull = false
                Me.columnUPricingColName.MaxLength = 30
                Me.columnDebitGLCode.AllowDBNull = false
                Me.columnDebitGLCode.MaxLength = 6
                Me.columnCreditGLCode.AllowDBNull = false
                Me.columnCreditGLCode.MaxLength = 6
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnJournalGrp.AllowDBNull = false
                Me.columnJournalGrp.MaxLength = 3
                Me.columnGSTFlag.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnGSTDebitGLCode.AllowDBNull = false
                Me.columnGSTDebitGLCode.MaxLength = 6
                Me.columnGSTCreditGLCode.AllowDBNull = false
                Me.columnGSTCreditGLCode.MaxLength = 6
                Me.columnGSTFlagField.AllowDBNull = false
                Me.columnGSTFlagField.MaxLength = 50
                Me.columnSvcNGSTDebitGLCode.AllowDBNull = false
                Me.columnSvcNGSTDebitGLCode.MaxLength = 6
                Me.columnSvcNGSTCreditGLCode.AllowDBNull = false
                Me.columnSvcNGSTCreditGLCode.MaxLength = 6
                Me.columnUPricingGSTColName.AllowDBNull = false
                Me.columnUPricingGSTColName.MaxLength = 50
                Me.columnMCJournalFlag.AllowDBNull = false
                Me.columnMCRExtColName.AllowDBNull = false
                Me.columnMCRExtColName.MaxLength = 30
                Me.columnMCRExtGSTColName.AllowDBNull = false
                Me.columnMCRExtGSTColName.MaxLength = 30
                Me.columnUPParamFeeAcrType.AllowDBNull = false
                Me.columnUPParamFeeAcrType.MaxLength = 10
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row. Because no column allows nulls, all 18 values must be
            ''' set before the row is passed to AddBoAAAUPricingJournalCalsavoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAUPricingJournalCalsavoRow() As BoAAAUPricingJournalCalsavoRow
                Return CType(Me.NewRow,BoAAAUPricingJournalCalsavoRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this to build each row, which is why the CType casts to
            ''' BoAAAUPricingJournalCalsavoRow in this class succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New BoAAAUPricingJournalCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table holds, so the arrays of rows it
            ''' creates are typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BoAAAUPricingJournalCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so plain DataTable listeners hear of the change before
            ''' the typed event fires; e.Action says whether the row was added, changed, committed
            ''' and so on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.BoAAAUPricingJournalCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoAAAUPricingJournalCalsavoRowChanged(Me, New BoAAAUPricingJournalCalsavoRowChangeEvent(CType(e.Row,BoAAAUPricingJournalCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same ordering as OnRowChanged, but this fires before the change is applied, so a
            ''' handler can still throw to reject it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAUPricingJournalCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAUPricingJournalCalsavoRowChanging(Me, New BoAAAUPricingJournalCalsavoRowChangeEvent(CType(e.Row,BoAAAUPricingJournalCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Calls the base handler, then passes the deleted row to
            ''' BoAAAUPricingJournalCalsavoRowDeleted subscribers, if there are any.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAUPricingJournalCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAUPricingJournalCalsavoRowDeleted(Me, New BoAAAUPricingJournalCalsavoRowChangeEvent(CType(e.Row,BoAAAUPricingJournalCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Calls the base handler, then gives BoAAAUPricingJournalCalsavoRowDeleting
            ''' subscribers the row while it is still in the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAUPricingJournalCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoAAAUPricingJournalCalsavoRowDeleting(Me, New BoAAAUPricingJournalCalsavoRowChangeEvent(CType(e.Row,BoAAAUPricingJournalCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of marking it
            ''' Deleted, so no pending deletion remains for later change tracking; row.Delete is the
            ''' call that keeps one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAUPricingJournalCalsavoRow(ByVal row As BoAAAUPricingJournalCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes the table for XML serialization as open content plus two fixed attributes.
            ''' The DataSet's own schema is added to xs only when that set lacks an identical copy,
            ''' so calling this once per table does not register the same schema repeatedly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenUp = New DsProGenUp()
                ' First particle: any number of elements from the XML Schema namespace, from zero
                ' up to unbounded, validated laxly. This is where the inline schema goes.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second particle: one element from the diffgram namespace, since MinOccurs is 1
                ' and MaxOccurs keeps its default of 1. It carries the row data.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' These fixed attributes record the DataSet's namespace and the typed table's
                ' class name in the schema type.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAUPricingJournalCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Registered schemas are compared with this one by serializing each to a stream
                ' and comparing the bytes; matching the namespace alone is not enough to skip
                ' adding the schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Emptying s2 before writing each candidate keeps bytes left over from
                            ' a longer earlier schema out of the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot be identical, so the byte loop
                            ' runs only when the lengths agree.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together and the loop stops at the first
                                ' differing byte. With two 4-byte streams that differ at the third
                                ' byte, s1.Position stops at 3, not 4, so that candidate is
                                ' skipped.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already in xs and it is not added again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return inside the loop, so both
                        ' memory streams are closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for this target namespace or none of those it has
                ' is byte-identical.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class GetMCRMstFundNAVDataTable
            Inherits Global.System.Data.TypedTableBase(Of GetMCRMstFundNAVRow)
            
            ''' <summary>
            ''' Backing field for MNAVColumn; it is assigned when the table's columns are built and
            ''' again by InitVars after deserialization.
            ''' </summary>
            Private columnMNAV As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty table named GetMCRMstFundNAV. BeginInit and EndInit bracket
            ''' InitClass so the schema is set up as one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "GetMCRMstFundNAV"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying its columns or
            ''' rows. CaseSensitive, Locale and Namespace are copied only when they differ from the
            ''' owning DataSet's values, so settings the table shares with its DataSet keep
            ''' following it; Prefix and MinimumCapacity are always copied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
            ''' The base constructor restores the schema and data from the serialized form; InitVars
            ''' then binds columnMNAV to the restored column, instead of building the columns a
            ''' second time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MNAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMNAV
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from property browsers. The value is Rows.Count, which still includes rows
            ''' marked Deleted until their changes are accepted.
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
            ''' The default property, so table(i) returns the i-th row already cast to
            ''' GetMCRMstFundNAVRow. An index outside 0 to Count - 1 throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As GetMCRMstFundNAVRow
                Get
                    Return CType(Me.Rows(index),GetMCRMstFundNAVRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging for this table, with handlers receiving a
            ''' GetMCRMstFundNAVRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event GetMCRMstFundNAVRowChanging As GetMCRMstFundNAVRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowChanged, raised after a change to a row of this table has
            ''' been applied.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event GetMCRMstFundNAVRowChanged As GetMCRMstFundNAVRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
