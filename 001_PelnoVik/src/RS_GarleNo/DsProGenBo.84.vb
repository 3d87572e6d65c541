' Holds table classes nested in the DsProGenBo DataSet: a schema-provider method for the
' aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable partial class, and the full
' spTransferFXGainsDataTable. spTransferFXGainsDataTable builds its nine read-only columns in
' InitClass and keeps a field pointing at each one. InitVars re-points those fields after Clone or
' deserialization, because those paths make the columns without running InitClass. Typed add, new
' and remove helpers wrap the base Rows collection, and the OnRow overrides pass base change
' notifications on as typed events. Each GetTypedTableSchema builds an XML schema type for its
' table and registers the DsProGenBo schema in the caller's schema set, unless it finds a matching
' schema already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table to XmlSerializer. The returned
            ''' complex type carries no column definitions of its own; its two wildcard particles
            ''' defer to the whole DsProGenBo schema, which is added to xs as a side effect.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet is created only to read its Namespace and its serializable
                ' schema; no data is placed in it.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' checked laxly, so serialized output is valid whether or not an inline schema is
                ' written.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires one element from the diffgram namespace, since
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1; that element carries the
                ' row data.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes use fixed values, so a schema-aware reader can tell which
                ' dataset namespace and which table type the element belongs to.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This schema is either matched against one already in xs or added to it below, so
                ' xs ends up holding it either way.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison is needed only when xs already holds schemas for this target
                ' namespace; otherwise control falls straight through to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 receives the serialized dataset schema once, and s2 is reused as the
                    ' buffer for each candidate schema in turn.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each write stops a longer earlier candidate from
                            ' leaving trailing bytes that would distort the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first is a cheap filter: a 1200-byte candidate
                            ' against an 1180-byte dataset schema is skipped without reading a
                            ' single byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from each stream and advances both
                                ' positions, so the loop stops either at the end of s1 or straight
                                ' after the first unequal pair. For example, if the first bytes
                                ' differ, s1.Position is 1 when the loop stops.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the method returns
                                ' early and xs.Add is skipped, which keeps a second copy of the
                                ' schema out of the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both buffers on every exit path, including the
                        ' early Return inside the loop and any exception thrown while writing a
                        ' schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate passed the comparison, so
                ' the dataset schema is registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spTransferFXGainsDataTable
            Inherits System.Data.TypedTableBase(Of spTransferFXGainsRow)
            
            ''' <summary>
            ''' Points at the TBDate column of this instance. InitClass sets it for a new table and
            ''' InitVars for a clone or a deserialized table; the TBDateColumn property returns it.
            ''' </summary>
            Private columnTBDate As System.Data.DataColumn
            
            ''' <summary>
            ''' Points at the qFundCode string column, which InitClass limits to 15 characters.
            ''' </summary>
            Private columnqFundCode As System.Data.DataColumn
            
            ''' <summary>
            ''' Points at the qCurrencyCode string column, which InitClass limits to 3 characters.
            ''' </summary>
            Private columnqCurrencyCode As System.Data.DataColumn
            
            ''' <summary>
            ''' Points at the DebitGL string column, limited to 30 characters.
            ''' </summary>
            Private columnDebitGL As System.Data.DataColumn
            
            ''' <summary>
            ''' Points at the CreditGL string column, limited to 30 characters like DebitGL.
            ''' </summary>
            Private columnCreditGL As System.Data.DataColumn
            
            ''' <summary>
            ''' Points at the Decimal TransferAmt column.
            ''' </summary>
            Private columnTransferAmt As System.Data.DataColumn
            
            ''' <summary>
            ''' Points at the Decimal UnitCheck column.
            ''' </summary>
            Private columnUnitCheck As System.Data.DataColumn
            
            ''' <summary>
            ''' Points at the DebitGLAssetAcc string column, limited to 3 characters.
            ''' </summary>
            Private columnDebitGLAssetAcc As System.Data.DataColumn
            
            ''' <summary>
            ''' Points at the CreditGLAssetAcc string column, limited to 3 characters.
            ''' </summary>
            Private columnCreditGLAssetAcc As System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty table with its full column set. TableName is set first, and
            ''' BeginInit and EndInit wrap InitClass so the columns are added as one initialization
            ''' step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spTransferFXGains"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing untyped table but creates no columns,
            ''' because InitClass is not called here. The source table must belong to a DataSet,
            ''' since table.DataSet is read without a null check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when the source table differs from its DataSet;
                ' otherwise the new table keeps its own default.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two different culture objects with
                ' the same name count as equal and Locale is left unchanged.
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
            
            ''' <summary>
            ''' The base constructor restores columns and rows from serialized data, and InitVars
            ''' then binds the column fields to those restored columns; without it every column
            ''' property would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the bound column object, for example for use in expressions or bindings. It
            ''' is Nothing only if neither InitClass nor InitVars has run on this instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTBDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitGLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDebitGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditGLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCreditGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TransferAmtColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTransferAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitCheckColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnitCheck
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitGLAssetAccColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDebitGLAssetAcc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditGLAssetAccColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCreditGLAssetAcc
                End Get
            End Property
            
            ''' <summary>
            ''' Gives the same value as Rows.Count, and is hidden from designer property browsers by
            ''' the Browsable(false) attribute.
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
            ''' Indexes the base Rows collection, so an index outside 0 to Count minus 1 throws from
            ''' there. The cast holds because NewRowFromBuilder gives every row this table creates
            ''' the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spTransferFXGainsRow
                Get
                    Return CType(Me.Rows(index),spTransferFXGainsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the matching OnRow overrides below, after
            ''' the base DataTable event for the same change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spTransferFXGainsRowChanging As spTransferFXGainsRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spTransferFXGainsRowChanged As spTransferFXGainsRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spTransferFXGainsRowDeleting As spTransferFXGainsRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spTransferFXGainsRowDeleted As spTransferFXGainsRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built beforehand, normally obtained from NewspTransferFXGainsRow.
            ''' Constraint or duplicate-row errors come from Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspTransferFXGainsRow(ByVal row As spTransferFXGainsRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row, fills all nine values in one assignment and attaches it to the table,
            ''' then returns it so the caller can keep the reference.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspTransferFXGainsRow(ByVal TBDate As Date, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal DebitGL As String, ByVal CreditGL As String, ByVal TransferAmt As Decimal, ByVal UnitCheck As Decimal, ByVal DebitGLAssetAcc As String, ByVal CreditGLAssetAcc As String) As spTransferFXGainsRow
                Dim rowspTransferFXGainsRow As spTransferFXGainsRow = CType(Me.NewRow,spTransferFXGainsRow)
                ' ItemArray assigns by position, so this array must follow the column order set in
                ' InitClass: TBDate first, CreditGLAssetAcc ninth. Swapping DebitGL and CreditGL
                ' here would silently store each value in the other column.
                Dim columnValuesArray() As Object = New Object() {TBDate, qFundCode, qCurrencyCode, DebitGL, CreditGL, TransferAmt, UnitCheck, DebitGLAssetAcc, CreditGLAssetAcc}
                ' The values are set while the row is still detached, before Rows.Add, and the
                ' whole array is applied in one step rather than column by column.
                rowspTransferFXGainsRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspTransferFXGainsRow)
                Return rowspTransferFXGainsRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure into a new instance made by CreateInstance, but
            ''' that instance's fields still point at nothing. InitVars re-points them at the
            ''' clone's own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As spTransferFXGainsDataTable = CType(MyBase.Clone,spTransferFXGainsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Base operations such as Clone call this to get a new instance, so the copy keeps the
            ''' typed class rather than a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New spTransferFXGainsDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name in the existing Columns collection. A name that is
            ''' missing, for example after a schema change, leaves its field as Nothing instead of
            ''' throwing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTBDate = MyBase.Columns("TBDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnDebitGL = MyBase.Columns("DebitGL")
                Me.columnCreditGL = MyBase.Columns("CreditGL")
                Me.columnTransferAmt = MyBase.Columns("TransferAmt")
                Me.columnUnitCheck = MyBase.Columns("UnitCheck")
                Me.columnDebitGLAssetAcc = MyBase.Columns("DebitGLAssetAcc")
                Me.columnCreditGLAssetAcc = MyBase.Columns("CreditGLAssetAcc")
            End Sub
            
            ''' <summary>
            ''' Creates the nine columns in a fixed order, and that order sets the positions
            ''' ItemArray relies on. Each column maps to an XML element.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTBDate = New System.Data.DataColumn("TBDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnDebitGL = New System.Data.DataColumn("DebitGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitGL)
                Me.columnCreditGL = New System.Data.DataColumn("CreditGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditGL)
                Me.columnTransferAmt = New System.Data.DataColumn("TransferAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransferAmt)
                Me.columnUnitCheck = New System.Data.DataColumn("UnitCheck", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitCheck)
                Me.columnDebitGLAssetAcc = New System.Data.DataColumn("DebitGLAssetAcc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitGLAssetAcc)
                Me.columnCreditGLAssetAcc = New System.Data.DataColumn("CreditGLAssetAcc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditGLAssetAcc)
                ' Every column is marked ReadOnly, and the string columns get length limits. A
                ' 4-character qCurrencyCode, for example, is rejected because its MaxLength is 3.
                Me.columnTBDate.ReadOnly = true
                Me.columnqFundCode.ReadOnly = true
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.ReadOnly = true
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnDebitGL.ReadOnly = true
                Me.columnDebitGL.MaxLength = 30
                Me.columnCreditGL.ReadOnly = true
                Me.columnCreditGL.MaxLength = 30
                Me.columnTransferAmt.ReadOnly = true
                Me.columnUnitCheck.ReadOnly = true
                Me.columnDebitGLAssetAcc.ReadOnly = true
                Me.columnDebitGLAssetAcc.MaxLength = 3
                Me.columnCreditGLAssetAcc.ReadOnly = true
                Me.columnCreditGLAssetAcc.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' Returns a new detached row with this table's schema. It is not part of Rows until
            ''' AddspTransferFXGainsRow or Rows.Add attaches it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspTransferFXGainsRow() As spTransferFXGainsRow
                Return CType(Me.NewRow,spTransferFXGainsRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow builds rows through this override, which makes every row the typed
            ''' spTransferFXGainsRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New spTransferFXGainsRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table produces, so the base can create or
            ''' check arrays of rows of that type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spTransferFXGainsRow)
            End Function
            
            ''' <summary>
            ''' The base notification runs first, then the typed event is raised only if at least
            ''' one handler is attached, with the row cast to the typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spTransferFXGainsRowChangedEvent) Is Nothing) Then
                    RaiseEvent spTransferFXGainsRowChanged(Me, New spTransferFXGainsRowChangeEvent(CType(e.Row,spTransferFXGainsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed, in the same base-then-typed order as
            ''' OnRowChanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spTransferFXGainsRowChangingEvent) Is Nothing) Then
                    RaiseEvent spTransferFXGainsRowChanging(Me, New spTransferFXGainsRowChangeEvent(CType(e.Row,spTransferFXGainsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a deletion. The row passed along is the deleted row, so reading its
            ''' current values at this point can throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spTransferFXGainsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spTransferFXGainsRowDeleted(Me, New spTransferFXGainsRowChangeEvent(CType(e.Row,spTransferFXGainsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a row is deleted, so handlers can still read the row's values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spTransferFXGainsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spTransferFXGainsRowDeleting(Me, New spTransferFXGainsRowChangeEvent(CType(e.Row,spTransferFXGainsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of marking it
            ''' Deleted, so no deletion remains for a later AcceptChanges or data adapter update to
            ''' act on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespTransferFXGainsRow(ByVal row As spTransferFXGainsRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by the XmlSchemaProviderAttribute on this class. It follows the same steps as
            ''' the method above; only the fixed tableTypeName differs.
            ''' </summary>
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
                ' This fixed value must match this class's name, so a schema-aware reader maps the
                ' element back to spTransferFXGainsDataTable.
                attribute2.FixedValue = "spTransferFXGainsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs has no schema for this namespace, the byte comparison is skipped and the
                ' schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Every schema already in xs under the same target namespace is serialized
                        ' into s2 and compared with s1 in turn.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together, one byte per test, and the loop
                                ' stops at the end of s1 or straight after the first unequal pair.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the method returns
                                ' early and does not add the schema a second time.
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
                ' Reached when no candidate matched or the namespace was absent, so xs gains the
                ' DsProGenBo schema before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
