' Typed ADO.NET table code for the dsCALSAVOAccounting DataSet. The spCreateBankInterestMonthEnd
' table re-raises the base DataTable row events as typed events and publishes an XML schema type
' for itself. The aaDORDAVIOBankAccountCalsavo table keeps fourteen DataColumn references in
' fields, adds rows either whole or from fourteen positional values, and finds rows by a four-part
' key of qBankAccNo, qCPCode, PaymentEntity and qCurrencyCode. Those column fields are filled only
' by InitVars, so it has to run whenever a table gets its columns some other way, as after
' deserialization or Clone. The schema method keeps a caller's schema set free of repeats by
' comparing serialized bytes before adding.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOCash
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spCreateBankInterestMonthEndDataTable
            Inherits Global.System.Data.TypedTableBase(Of spCreateBankInterestMonthEndRow)
            
            ''' <summary>
            ''' The base DataTable uses this type when it allocates arrays of rows. It must name the
            ''' same class the event overrides below cast e.Row to.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spCreateBankInterestMonthEndRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first, so the plain DataTable RowChanged listeners run before the
            ''' typed subscribers. e.Action passes through unchanged, so an insert arrives as
            ''' DataRowAction.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Checks the event's backing delegate field, so the row cast and the new
                ' event-args object are made only when someone has subscribed.
                If (Not (Me.spCreateBankInterestMonthEndRowChangedEvent) Is Nothing) Then
                    RaiseEvent spCreateBankInterestMonthEndRowChanged(Me, New spCreateBankInterestMonthEndRowChangeEvent(CType(e.Row,spCreateBankInterestMonthEndRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' RowChanging fires before the change is committed, so an exception thrown by a typed
            ''' handler aborts the change just as it would for a plain handler.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spCreateBankInterestMonthEndRowChangingEvent) Is Nothing) Then
                    RaiseEvent spCreateBankInterestMonthEndRowChanging(Me, New spCreateBankInterestMonthEndRowChangeEvent(CType(e.Row,spCreateBankInterestMonthEndRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' After a delete the row is in the Deleted state, so typed handlers can't read its
            ''' current values; reading them throws DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spCreateBankInterestMonthEndRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spCreateBankInterestMonthEndRowDeleted(Me, New spCreateBankInterestMonthEndRowChangeEvent(CType(e.Row,spCreateBankInterestMonthEndRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Handlers still see the row's values here, because the delete hasn't happened yet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spCreateBankInterestMonthEndRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spCreateBankInterestMonthEndRowDeleting(Me, New spCreateBankInterestMonthEndRowChangeEvent(CType(e.Row,spCreateBankInterestMonthEndRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row outright rather than marking it deleted, so a later
            ''' data adapter update sees no pending delete for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespCreateBankInterestMonthEndRow(ByVal row As spCreateBankInterestMonthEndRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that an XML schema provider hands to a serializer. Its
            ''' content is a sequence of any number of XML Schema elements followed by one diffgram
            ''' element. Two fixed attributes carry the DataSet namespace and this table's type
            ''' name. As a side effect, the DataSet's own schema is added to xs unless an identical
            ''' one is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, made only so its Namespace and serializable schema
                ' can be read.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' Zero to Decimal.MaxValue occurrences stands for an unbounded, optional run of
                ' inline schema elements.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one
                ' diffgram element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed value means any instance of this type must carry exactly this namespace
                ' string in the attribute.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spCreateBankInterestMonthEndDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The set already holds schemas for this target namespace, so each one is compared
                ' by serialized bytes. This avoids adding a second copy, for example when several
                ' tables of this DataSet export their types into the same set.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1. Each candidate is
                        ' rewritten into s2 after SetLength(0) clears the previous candidate's
                        ' bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths rule a candidate out without reading any bytes.
                            ' For example, 4,000 bytes against 4,012 moves straight to the next
                            ' schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test. The loop stops when s1
                                ' reaches its end or when a pair of bytes read differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match. The type is returned
                                ' at once and nothing is added to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on the early Return inside the loop too, so both
                        ' memory streams are closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or no candidate matched. The
                ' DataSet schema is added and the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOBankAccountCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOBankAccountCalsavoRow)
            
            ''' <summary>
            ''' Cached column references, each returned by its matching Column property. They stay
            ''' Nothing until InitVars looks the columns up by name, which every constructor path
            ''' and Clone have to trigger.
            ''' </summary>
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnBankAccName As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnPaymentEntity As Global.System.Data.DataColumn
            
            Private columnBankGL As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnDedicatedBank As Global.System.Data.DataColumn
            
            Private columnDefaultedBankLoc As Global.System.Data.DataColumn
            
            Private columnDefaultedBankFor As Global.System.Data.DataColumn
            
            Private columnDefaultedBankDist As Global.System.Data.DataColumn
            
            Private columnBankFlag As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TableName is set before initialization. BeginInit and EndInit bracket InitClass so
            ''' the table's setup is completed as a batch when EndInit runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOBankAccountCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings, but no columns or rows, from an existing table.
            ''' CaseSensitive, Locale and Namespace are copied only where the source differs from
            ''' its own DataSet; otherwise this table keeps inheriting them. The source must belong
            ''' to a DataSet, or reading table.DataSet throws NullReferenceException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name. A table and DataSet both on "en-US" compare equal,
                ' so nothing is copied.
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
            ''' The base constructor restores the table, columns included, from the serialized data.
            ''' InitVars then binds the cached fields to those restored columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAccNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankAccName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentEntityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentEntity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DedicatedBankColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDedicatedBank
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultedBankLocColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDefaultedBankLoc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultedBankForColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDefaultedBankFor
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultedBankDistColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDefaultedBankDist
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' Same as Rows.Count. Browsable(false) hides it from designer property grids.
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
            ''' Indexes Rows by position and casts to the typed row. An index outside 0 to Count - 1
            ''' throws IndexOutOfRangeException from the row collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOBankAccountCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOBankAccountCalsavoRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountCalsavoRowChanging As aaDORDAVIOBankAccountCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountCalsavoRowChanged As aaDORDAVIOBankAccountCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountCalsavoRowDeleting As aaDORDAVIOBankAccountCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountCalsavoRowDeleted As aaDORDAVIOBankAccountCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add throws if the row already belongs to a table or breaks a constraint, such
            ''' as a duplicate primary key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOBankAccountCalsavoRow(ByVal row As aaDORDAVIOBankAccountCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOBankAccountCalsavoRow(ByVal qBankAccNo As String, ByVal BankAccName As String, ByVal qCPCode As String, ByVal PaymentEntity As String, ByVal BankGL As String, ByVal qCurrencyCode As String, ByVal DedicatedBank As Short, ByVal DefaultedBankLoc As Short, ByVal DefaultedBankFor As Short, ByVal DefaultedBankDist As Short, ByVal BankFlag As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal qFundCode As String) As aaDORDAVIOBankAccountCalsavoRow
                ' NewRow gives a detached row with this table's columns. The cast assumes the
                ' table creates rows of the typed class.
                Dim rowaaDORDAVIOBankAccountCalsavoRow As aaDORDAVIOBankAccountCalsavoRow = CType(Me.NewRow,aaDORDAVIOBankAccountCalsavoRow)
                ' Values are matched to columns by position, so this order must follow the table's
                ' column order. If columns are reordered, values land in the wrong columns, or
                ' fail type conversion, without any name check.
                Dim columnValuesArray() As Object = New Object() {qBankAccNo, BankAccName, qCPCode, PaymentEntity, BankGL, qCurrencyCode, DedicatedBank, DefaultedBankLoc, DefaultedBankFor, DefaultedBankDist, BankFlag, KeyInDate, KeyInBy, qFundCode}
                ' Assigning ItemArray converts and checks each value against its column before the
                ' row joins the table, so a bad value fails here and nothing is added.
                rowaaDORDAVIOBankAccountCalsavoRow.ItemArray = columnValuesArray
                ' Only now does the row join the table and face key and constraint checks. A
                ' failure here leaves the new row detached.
                Me.Rows.Add(rowaaDORDAVIOBankAccountCalsavoRow)
                Return rowaaDORDAVIOBankAccountCalsavoRow
            End Function
            
            ''' <summary>
            ''' Rows.Find matches against the table's primary key values in this order: qBankAccNo,
            ''' qCPCode, PaymentEntity, qCurrencyCode. It returns Nothing when no row matches, and
            ''' throws MissingPrimaryKeyException if the table has no primary key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqBankAccNoqCPCodePaymentEntityqCurrencyCode(ByVal qBankAccNo As String, ByVal qCPCode As String, ByVal PaymentEntity As String, ByVal qCurrencyCode As String) As aaDORDAVIOBankAccountCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qBankAccNo, qCPCode, PaymentEntity, qCurrencyCode}),aaDORDAVIOBankAccountCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure but not the rows, and makes the new table
            ''' through CreateInstance, so the cast to this class holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As aaDORDAVIOBankAccountCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOBankAccountCalsavoDataTable)
                ' Rebinds the copy's cached fields by name to its own columns, so its Column
                ' properties never return this table's columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base DataTable whenever it needs a new empty table of this exact
            ''' class, as Clone does.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDORDAVIOBankAccountCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name in the current column collection. A missing name yields
            ''' Nothing rather than an error; for example, a table without qFundCode leaves
            ''' qFundCodeColumn returning Nothing. Renaming a column requires changing its name here
            ''' too.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnBankAccName = MyBase.Columns("BankAccName")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnPaymentEntity = MyBase.Columns("PaymentEntity")
                Me.columnBankGL = MyBase.Columns("BankGL")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnDedicatedBank = MyBase.Columns("DedicatedBank")
                Me.columnDefaultedBankLoc = MyBase.Columns("DefaultedBankLoc")
                Me.columnDefaultedBankFor = MyBase.Columns("DefaultedBankFor")
                Me.columnDefaultedBankDist = MyBase.Columns("DefaultedBankDist")
                Me.columnBankFlag = MyBase.Columns("BankFlag")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
