' Both classes here are parts of a typed DataSet. The first gives one table an XML schema
' provider. The second is a full typed DataTable whose nine read-only columns describe
' spTransferFXGains rows. Constructing that table names it and runs InitClass to build and cache
' its columns. Cloning and deserialization instead run InitVars, which looks the cached columns
' back up by name. The base table's row notifications are re-raised as typed events. Each
' GetTypedTableSchema describes its table as a diffgram-style complex type and adds the dataset
' schema to the caller's set unless a byte-for-byte equal copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RenvaNor
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
            
            ''' <summary>
            ''' Builds the table's schema type and makes sure the owning dataset's schema is in xs.
            ''' The returned type has only wildcard content plus two fixed attributes, so the real
            ''' column definitions live in the dataset schema, not in the type itself.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A throwaway dataset instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard admits any number of XML Schema elements, from zero up to
                ' Decimal.MaxValue, which serves here as unbounded.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one diffgram element; MaxOccurs is left at
                ' its default.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace attribute ties the type to the dataset's namespace, read
                ' from the fresh instance.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed tableTypeName carries the table class name so a reader of the schema
                ' can tell which typed table the type stands for.
                attribute2.FixedValue = "aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Comparison is only needed when xs already holds some schema with the same target
                ' namespace; otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1 and reused for every
                        ' candidate comparison.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is reused for each candidate, so it is truncated first; without
                            ' this, bytes from an earlier, longer candidate would remain and
                            ' distort the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are a cheap precondition; a candidate of another
                            ' length is skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together one byte at a time. The loop ends
                                ' when s1 is exhausted or when a pair of bytes read differently.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the method returns
                                ' without adding a second copy of the schema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop and any exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Control reaches this point when xs had no schema for the namespace or none of
                ' the candidates matched, so the dataset schema is added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spTransferFXGainsDataTable
            Inherits TypedTableBase(Of spTransferFXGainsRow)
            
            ''' <summary>
            ''' The column fields are set by InitClass when the table is built by New(), and by
            ''' InitVars after cloning or deserialization. The typed column properties and row
            ''' accessors read them.
            ''' </summary>
            Private columnTBDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnDebitGL As DataColumn
            
            Private columnCreditGL As DataColumn
            
            Private columnTransferAmt As DataColumn
            
            Private columnUnitCheck As DataColumn
            
            Private columnDebitGLAssetAcc As DataColumn
            
            Private columnCreditGLAssetAcc As DataColumn
            
            ''' <summary>
            ''' The table name is set before InitClass. BeginInit and EndInit bracket the column
            ''' setup so that it is applied as one initialization.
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
            ''' Copies table-level settings from an existing table but no columns or rows. table
            ''' must belong to a DataSet, because table.DataSet is read without a check.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from that
            ''' DataSet's values, so matching values are not fixed on this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two CultureInfo objects with the
                ' same name count as equal.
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
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the cached field. It is Nothing if InitVars found no
            ''' column of that name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBDateColumn() As DataColumn
                Get
                    Return Me.columnTBDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitGLColumn() As DataColumn
                Get
                    Return Me.columnDebitGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditGLColumn() As DataColumn
                Get
                    Return Me.columnCreditGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TransferAmtColumn() As DataColumn
                Get
                    Return Me.columnTransferAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitCheckColumn() As DataColumn
                Get
                    Return Me.columnUnitCheck
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitGLAssetAccColumn() As DataColumn
                Get
                    Return Me.columnDebitGLAssetAcc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditGLAssetAccColumn() As DataColumn
                Get
                    Return Me.columnCreditGLAssetAcc
                End Get
            End Property
            
            ''' <summary>
            ''' Count is just Rows.Count and is hidden from designer property browsing.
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
            ''' The cast assumes every row is a spTransferFXGainsRow, which NewRowFromBuilder
            ''' guarantees for rows created by this table. An index outside the row range fails
            ''' inside Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spTransferFXGainsRow
                Get
                    Return CType(Me.Rows(index),spTransferFXGainsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised only from the OnRow* overrides below, after the base
            ''' handlers have run.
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
            ''' Adds a row already built, typically one from NewspTransferFXGainsRow on this same
            ''' table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspTransferFXGainsRow(ByVal row As spTransferFXGainsRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row, fills it from the arguments and adds it. The argument order must
            ''' match the column order in InitClass, because ItemArray assigns values by position.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspTransferFXGainsRow(ByVal TBDate As Date, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal DebitGL As String, ByVal CreditGL As String, ByVal TransferAmt As Decimal, ByVal UnitCheck As Decimal, ByVal DebitGLAssetAcc As String, ByVal CreditGLAssetAcc As String) As spTransferFXGainsRow
                Dim rowspTransferFXGainsRow As spTransferFXGainsRow = CType(Me.NewRow,spTransferFXGainsRow)
                Dim columnValuesArray() As Object = New Object() {TBDate, qFundCode, qCurrencyCode, DebitGL, CreditGL, TransferAmt, UnitCheck, DebitGLAssetAcc, CreditGLAssetAcc}
                ' The values are assigned while the row is still detached, before Rows.Add, which
                ' the read-only columns permit.
                rowspTransferFXGainsRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspTransferFXGainsRow)
                Return rowspTransferFXGainsRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure. InitVars then points the cached fields at the
            ''' columns the clone actually holds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As spTransferFXGainsDataTable = CType(MyBase.Clone,spTransferFXGainsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Base cloning calls this so that copies are spTransferFXGainsDataTable objects and
            ''' not plain DataTables.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New spTransferFXGainsDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name. A name with no matching column leaves its field as
            ''' Nothing rather than raising an error.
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
            ''' Creates the nine columns in a fixed order, then marks every one read-only and caps
            ''' the length of the string columns. That order defines ItemArray positions for
            ''' AddspTransferFXGainsRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTBDate = New DataColumn("TBDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnDebitGL = New DataColumn("DebitGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitGL)
                Me.columnCreditGL = New DataColumn("CreditGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditGL)
                Me.columnTransferAmt = New DataColumn("TransferAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransferAmt)
                Me.columnUnitCheck = New DataColumn("UnitCheck", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitCheck)
                Me.columnDebitGLAssetAcc = New DataColumn("DebitGLAssetAcc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitGLAssetAcc)
                Me.columnCreditGLAssetAcc = New DataColumn("CreditGLAssetAcc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditGLAssetAcc)
                ' Read-only columns refuse edits once a row belongs to the table, so rows here are
                ' meant to be filled when they are created.
                Me.columnTBDate.ReadOnly = true
                Me.columnqFundCode.ReadOnly = true
                ' MaxLength applies to the string columns only. For example, assigning a
                ' 16-character fund code exceeds the cap of 15 and raises an exception. The
                ' currency and both asset-account columns are capped at 3, and the two GL columns
                ' at 30.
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
            ''' Returns a new detached typed row. It becomes part of the table only after
            ''' AddspTransferFXGainsRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspTransferFXGainsRow() As spTransferFXGainsRow
                Return CType(Me.NewRow,spTransferFXGainsRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, so every row this table creates is a
            ''' spTransferFXGainsRow. The casts in Item and the event methods depend on that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spTransferFXGainsRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use when it builds row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spTransferFXGainsRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first. The typed event is raised only when its hidden backing
            ''' delegate has subscribers, which avoids building an event argument for nobody.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spTransferFXGainsRowChangedEvent) Is Nothing) Then
                    RaiseEvent spTransferFXGainsRowChanged(Me, New spTransferFXGainsRowChangeEvent(CType(e.Row,spTransferFXGainsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for the changing notification, which fires before the change is
            ''' committed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spTransferFXGainsRowChangingEvent) Is Nothing) Then
                    RaiseEvent spTransferFXGainsRowChanging(Me, New spTransferFXGainsRowChangeEvent(CType(e.Row,spTransferFXGainsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern after a deletion; e.Row is the deleted typed row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spTransferFXGainsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spTransferFXGainsRowDeleted(Me, New spTransferFXGainsRowChangeEvent(CType(e.Row,spTransferFXGainsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern before a deletion takes effect.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spTransferFXGainsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spTransferFXGainsRowDeleting(Me, New spTransferFXGainsRowChangeEvent(CType(e.Row,spTransferFXGainsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove drops the row outright rather than leaving it in the Deleted state for a
            ''' later update.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespTransferFXGainsRow(ByVal row As spTransferFXGainsRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Has the same structure as the first table's schema method; only the fixed
            ''' tableTypeName differs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spTransferFXGainsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The comparison runs only if xs already has a schema for the dataset's target
                ' namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' The candidate buffer is cleared before each schema is written into
                            ' it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The byte-by-byte walk stops at the end of s1 or at the first
                                ' pair that reads differently.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means the schema is treated as already
                                ' present, so xs is left unchanged.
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
                ' No equivalent schema was found, so the dataset schema joins the set before the
                ' type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
