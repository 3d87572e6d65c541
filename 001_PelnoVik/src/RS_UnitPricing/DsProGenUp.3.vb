' Defines part of the typed dataset DsProGenUp: a table of unit-pricing journal rows keyed by the
' pair UPricingColName and JournalGrp, and the GetMCRMstFundNAV table that exposes an MNAV column.
' Each table keeps DataColumn references in private fields, which InitClass fills when it builds
' the columns and InitVars re-reads by name after cloning or deserialization. New rows come from
' NewRow, which NewRowFromBuilder turns into the typed row class, and are checked against the
' column limits and key only when they are set or added to Rows. The base DataTable row events are
' overridden so that subscribers also receive typed rows. GetTypedTableSchema supplies the XML
' schema for serialization and adds the dataset schema to the caller's schema set only when an
' identical copy is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_UnitPricing
    
    Partial Public Class DsProGenUp
        Inherits DataSet
        
        Partial Public Class BoAAAUPricingJournalCalsavoDataTable
            Inherits TypedTableBase(Of BoAAAUPricingJournalCalsavoRow)
            
            ''' <summary>
            ''' First part of the table's primary key, paired with JournalGrp in InitClass; holds at
            ''' most 30 characters and may repeat across rows as long as the JournalGrp differs.
            ''' </summary>
            Private columnUPricingColName As DataColumn
            
            Private columnDebitGLCode As DataColumn
            
            Private columnCreditGLCode As DataColumn
            
            Private columnDescription As DataColumn
            
            ''' <summary>
            ''' Second part of the primary key; limited to 3 characters, so group codes longer than
            ''' that are rejected when the value is set.
            ''' </summary>
            Private columnJournalGrp As DataColumn
            
            ''' <summary>
            ''' Boolean column, unlike GSTFlagField further down, which stores text of up to 50
            ''' characters.
            ''' </summary>
            Private columnGSTFlag As DataColumn
            
            ''' <summary>
            ''' Date column; it has no MaxLength because MaxLength applies only to string columns.
            ''' </summary>
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnGSTDebitGLCode As DataColumn
            
            Private columnGSTCreditGLCode As DataColumn
            
            Private columnGSTFlagField As DataColumn
            
            Private columnSvcNGSTDebitGLCode As DataColumn
            
            Private columnSvcNGSTCreditGLCode As DataColumn
            
            Private columnUPricingGSTColName As DataColumn
            
            ''' <summary>
            ''' Boolean column that, like GSTFlag, must hold True or False on every row because
            ''' DBNull is forbidden.
            ''' </summary>
            Private columnMCJournalFlag As DataColumn
            
            Private columnMCRExtColName As DataColumn
            
            Private columnMCRExtGSTColName As DataColumn
            
            ''' <summary>
            ''' The shortest free-text column after the GL codes and JournalGrp, capped at 10
            ''' characters.
            ''' </summary>
            Private columnUPParamFeeAcrType As DataColumn
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base handlers run, while the row's current
            ''' values can still be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event BoAAAUPricingJournalCalsavoRowDeleting As BoAAAUPricingJournalCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted; by then the row is marked Deleted and only its Original
            ''' version can be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event BoAAAUPricingJournalCalsavoRowDeleted As BoAAAUPricingJournalCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Takes a row that must have been made by this table's NewRow; Rows.Add then checks
            ''' nulls and the key, and throws if the row already belongs to this or another table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddBoAAAUPricingJournalCalsavoRow(ByVal row As BoAAAUPricingJournalCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a complete row in one call; parameters map to columns purely by
            ''' position, in the order InitClass adds them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
                ' Array order must match column ordinals: GSTFlag is index 5, KeyInDate 6 and
                ' MCJournalFlag 14. Swapping two string arguments, such as DebitGLCode and
                ' CreditGLCode, is not caught and stores each code in the other's column.
                Dim columnValuesArray() As Object = New Object() {UPricingColName, DebitGLCode, CreditGLCode, Description, JournalGrp, GSTFlag, KeyInDate, KeyInBy, GSTDebitGLCode, GSTCreditGLCode, GSTFlagField, SvcNGSTDebitGLCode, SvcNGSTCreditGLCode, UPricingGSTColName, MCJournalFlag, MCRExtColName, MCRExtGSTColName, UPParamFeeAcrType}
                ' Assigning ItemArray converts and checks each value against its column, so a
                ' 7-character DebitGLCode fails here, before the row is ever added.
                rowBoAAAUPricingJournalCalsavoRow.ItemArray = columnValuesArray
                ' The unique key is enforced here: a second row with the same UPricingColName and
                ' JournalGrp throws ConstraintException, and the new row stays detached.
                Me.Rows.Add(rowBoAAAUPricingJournalCalsavoRow)
                Return rowBoAAAUPricingJournalCalsavoRow
            End Function
            
            ''' <summary>
            ''' Lookup by the primary key declared in InitClass; returns Nothing when no row
            ''' matches, rather than throwing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByUPricingColNameJournalGrp(ByVal UPricingColName As String, ByVal JournalGrp As String) As BoAAAUPricingJournalCalsavoRow
                ' Key values must be given in the constraint's column order, UPricingColName then
                ' JournalGrp; string matching follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {UPricingColName, JournalGrp}),BoAAAUPricingJournalCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies schema but not rows. InitVars then points the clone's
                ' column fields at the clone's own DataColumn objects, so its accessors do not
                ' refer to this table's columns.
                Dim cln As BoAAAUPricingJournalCalsavoDataTable = CType(MyBase.Clone,BoAAAUPricingJournalCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Used by the base Clone and Copy to create an instance of this exact class, which
                ' lets the cast in Clone succeed.
                Return New BoAAAUPricingJournalCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Resolves columns by name, and the Columns indexer returns Nothing for an unknown
            ''' name, so a renamed column in InitClass leaves its field Nothing here unless both are
            ''' changed together.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls fixes the ordinals that the ItemArray in the
                ' long AddBoAAAUPricingJournalCalsavoRow overload relies on.
                Me.columnUPricingColName = New DataColumn("UPricingColName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPricingColName)
                Me.columnDebitGLCode = New DataColumn("DebitGLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitGLCode)
                Me.columnCreditGLCode = New DataColumn("CreditGLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditGLCode)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnJournalGrp = New DataColumn("JournalGrp", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJournalGrp)
                Me.columnGSTFlag = New DataColumn("GSTFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTFlag)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnGSTDebitGLCode = New DataColumn("GSTDebitGLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTDebitGLCode)
                Me.columnGSTCreditGLCode = New DataColumn("GSTCreditGLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTCreditGLCode)
                Me.columnGSTFlagField = New DataColumn("GSTFlagField", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTFlagField)
                Me.columnSvcNGSTDebitGLCode = New DataColumn("SvcNGSTDebitGLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSvcNGSTDebitGLCode)
                Me.columnSvcNGSTCreditGLCode = New DataColumn("SvcNGSTCreditGLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSvcNGSTCreditGLCode)
                Me.columnUPricingGSTColName = New DataColumn("UPricingGSTColName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPricingGSTColName)
                Me.columnMCJournalFlag = New DataColumn("MCJournalFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMCJournalFlag)
                Me.columnMCRExtColName = New DataColumn("MCRExtColName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMCRExtColName)
                Me.columnMCRExtGSTColName = New DataColumn("MCRExtGSTColName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMCRExtGSTColName)
                Me.columnUPParamFeeAcrType = New DataColumn("UPParamFeeAcrType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPParamFeeAcrType)
                ' Passing True marks the two columns as the table's PrimaryKey, which Rows.Find in
                ' FindByUPricingColNameJournalGrp needs. Only the pair must be unique; ("A","X")
                ' and ("A","Y") can coexist.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnUPricingColName, Me.columnJournalGrp}, true))
                ' Every column forbids DBNull. A row built through NewBoAAAUPricingJournalCalsavoRow
                ' needs all 18 values set before Rows.Add, or the add throws.
                Me.columnUPricingColName.AllowDBNull = false
                ' MaxLength is checked when a value is assigned, so an over-long string is
                ' rejected at assignment rather than at Rows.Add.
                Me.columnUPricingColName.MaxLength = 30
                Me.columnDebitGLCode.AllowDBNull = false
                ' All six GL code columns share the 6-character limit; a code such as "1234567" is
                ' refused.
                Me.columnDebitGLCode.MaxLength = 6
                Me.columnCreditGLCode.AllowDBNull = false
                Me.columnCreditGLCode.MaxLength = 6
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnJournalGrp.AllowDBNull = false
                Me.columnJournalGrp.MaxLength = 3
                ' The Boolean and Date columns get only the DBNull rule, since MaxLength has no
                ' meaning for them.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewBoAAAUPricingJournalCalsavoRow() As BoAAAUPricingJournalCalsavoRow
                Return CType(Me.NewRow,BoAAAUPricingJournalCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This makes NewRow return the typed row class, and the CType casts in
                ' NewBoAAAUPricingJournalCalsavoRow and AddBoAAAUPricingJournalCalsavoRow depend on it.
                Return New BoAAAUPricingJournalCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use when it creates row arrays, keeping them
            ''' typed as BoAAAUPricingJournalCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(BoAAAUPricingJournalCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Base handlers run first, then the typed event. The cast always succeeds because
            ''' every row in this table comes from NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent BoAAAUPricingJournalCalsavoRowChanged(Me, New BoAAAUPricingJournalCalsavoRowChangeEvent(CType(e.Row,BoAAAUPricingJournalCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires before a change is committed; an exception thrown by a handler aborts the
            ''' change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent BoAAAUPricingJournalCalsavoRowChanging(Me, New BoAAAUPricingJournalCalsavoRowChangeEvent(CType(e.Row,BoAAAUPricingJournalCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The row is already in the Deleted state, so handlers must read values through
            ''' DataRowVersion.Original or get DeletedRowInaccessibleException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent BoAAAUPricingJournalCalsavoRowDeleted(Me, New BoAAAUPricingJournalCalsavoRowChangeEvent(CType(e.Row,BoAAAUPricingJournalCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires before deletion, while current values are still readable; throwing here stops
            ''' the delete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent BoAAAUPricingJournalCalsavoRowDeleting(Me, New BoAAAUPricingJournalCalsavoRowChangeEvent(CType(e.Row,BoAAAUPricingJournalCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes and accepts in one step, so the row is not left in the Deleted
            ''' state and a later data-adapter update will not see a delete for it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveBoAAAUPricingJournalCalsavoRow(ByVal row As BoAAAUPricingJournalCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes this table for XML serialization as a sequence of lax wildcard elements
            ''' with two fixed attributes, the dataset namespace and this table's type name, and
            ''' makes sure the full dataset schema is in the caller's schema set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProGenUp instance, created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenUp = New DsProGenUp()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The first wildcard takes any number of elements from the XML Schema namespace,
                ' including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard requires at least one element from the diffgram namespace.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAUPricingJournalCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already holds schemas for this target namespace, each is compared
                ' byte for byte with the dataset schema, so an identical one is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Resets s2 so it can be reused for each candidate schema without a
                            ' new stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter; schemas of different byte
                            ' lengths cannot match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the first differing
                                ' byte or at the end of s1. For two identical 100-byte schemas,
                                ' s1.Position reaches 100.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the existing
                                ' schema is reused and the method returns without changing xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early Return as well as on exceptions, so both streams are
                        ' closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or when none of its schemas matched byte
                ' for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class GetMCRMstFundNAVDataTable
            Inherits TypedTableBase(Of GetMCRMstFundNAVRow)
            
            ''' <summary>
            ''' Cached reference returned by MNAVColumn, for callers that want the DataColumn object
            ''' rather than a lookup by name.
            ''' </summary>
            Private columnMNAV As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "GetMCRMstFundNAV"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Copied only when it differs from the owning dataset's value, so settings
                ' inherited from the dataset are not pinned on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so "en-US" and "en-GB" count as
                ' different and the table's own locale is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
                ' above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property MNAVColumn() As DataColumn
                Get
                    Return Me.columnMNAV
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count, hidden from property browsers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Zero-based typed indexer; an index at or beyond Count throws
            ''' IndexOutOfRangeException from the Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As GetMCRMstFundNAVRow
                Get
                    Return CType(Me.Rows(index),GetMCRMstFundNAVRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging for this table, taking
            ''' GetMCRMstFundNAVRowChangeEventHandler.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event GetMCRMstFundNAVRowChanging As GetMCRMstFundNAVRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowChanged for this table, taking the same handler type as the
            ''' Changing event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event GetMCRMstFundNAVRowChanged As GetMCRMstFundNAVRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
