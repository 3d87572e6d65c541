' Option Strict Off permits implicit narrowing conversions. The two typed tables nested in the
' dsCALSAVOAccounting DataSet are extended here. spCreateBankInterestMonthEndDataTable turns each
' base row notification into a typed event, and it describes itself to XML serialization while
' adding the DataSet schema to a schema set unless an identical copy is already there.
' aaDORDAVIOBankAccountCalsavoDataTable caches its fourteen DataColumn objects in fields that
' InitVars binds by name. The deserializing constructor and Clone both call InitVars. Rows are
' added whole or from fourteen values in column order, and found by a four-value key.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RenvaNor
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class spCreateBankInterestMonthEndDataTable
            Inherits TypedTableBase(Of spCreateBankInterestMonthEndRow)
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable, so that base code which needs the
            ''' row type works with spCreateBankInterestMonthEndRow rather than plain DataRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spCreateBankInterestMonthEndRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so the untyped RowChanged event and any base
                ' bookkeeping happen before typed subscribers hear of the change.
                MyBase.OnRowChanged(e)
                ' The cast assumes every row in this table is a spCreateBankInterestMonthEndRow;
                ' e.Action is passed through unchanged so handlers can tell an add from a change
                ' or commit.
                RaiseEvent spCreateBankInterestMonthEndRowChanged(Me, New spCreateBankInterestMonthEndRowChangeEvent(CType(e.Row,spCreateBankInterestMonthEndRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the change is applied; an exception thrown from a RowChanging
                ' handler stops the change, so typed handlers can veto it just as untyped ones
                ' can.
                MyBase.OnRowChanging(e)
                RaiseEvent spCreateBankInterestMonthEndRowChanging(Me, New spCreateBankInterestMonthEndRowChangeEvent(CType(e.Row,spCreateBankInterestMonthEndRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after the row has been marked deleted, so handlers see the row in its
                ' Deleted state.
                MyBase.OnRowDeleted(e)
                RaiseEvent spCreateBankInterestMonthEndRowDeleted(Me, New spCreateBankInterestMonthEndRowChangeEvent(CType(e.Row,spCreateBankInterestMonthEndRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the delete takes effect, while the row's current values can still
                ' be read.
                MyBase.OnRowDeleting(e)
                RaiseEvent spCreateBankInterestMonthEndRowDeleting(Me, New spCreateBankInterestMonthEndRowChangeEvent(CType(e.Row,spCreateBankInterestMonthEndRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespCreateBankInterestMonthEndRow(ByVal row As spCreateBankInterestMonthEndRow)
                ' Rows.Remove detaches the row instead of marking it Deleted, so it never shows up
                ' as a pending deletion in GetChanges or when a data adapter updates the source;
                ' use the row's Delete for that.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type that describes this table when it is serialized on
                ' its own, and adds the whole DataSet schema to xs. The DataSet schema is skipped
                ' only when an identical copy is already registered.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' The first wildcard accepts any number of elements, from zero up, from the XML
                ' Schema namespace, so an inline schema may be present or absent.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard, from the diffgram namespace, must appear exactly once:
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1. Lax processing validates
                ' its content only where a matching schema is known.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the DataSet namespace and the table type name, so a
                ' reader can tell which typed table the serialized data belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spCreateBankInterestMonthEndDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' xs is checked for the DataSet's target namespace before adding, because adding a
                ' second schema with the same content to the set would cause conflicts.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once to s1; each registered schema with
                        ' the same target namespace is then written to s2 and compared with it
                        ' byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the previous candidate's bytes, so one stream
                            ' serves every comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths mean different content, so the byte scan only runs
                            ' when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both positions advance one byte per test. Example: with two
                                ' 500-byte streams that first differ at byte index 120, the loop
                                ' stops with s1.Position at 121, which is not 500. That schema is
                                ' rejected and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched; the identical
                                ' schema is already in xs, so the type is returned without adding
                                ' anything.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed whether the loop returns early, runs out of
                        ' candidates or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or none of them matches byte for
                ' byte; the DataSet schema is then added before returning.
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
            Inherits TypedTableBase(Of aaDORDAVIOBankAccountCalsavoRow)
            
            ''' <summary>
            ''' These fields cache the table's DataColumn objects. The column properties return them
            ''' without a name lookup, and they stay Nothing until InitVars binds them to the
            ''' columns in the base collection.
            ''' </summary>
            Private columnqBankAccNo As DataColumn
            
            Private columnBankAccName As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnPaymentEntity As DataColumn
            
            Private columnBankGL As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnDedicatedBank As DataColumn
            
            Private columnDefaultedBankLoc As DataColumn
            
            Private columnDefaultedBankFor As DataColumn
            
            Private columnDefaultedBankDist As DataColumn
            
            Private columnBankFlag As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnqFundCode As DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before initialization. InitClass runs between BeginInit and
                ' EndInit, so the table's set-up is completed in one step at EndInit.
                MyBase.New
                Me.TableName = "aaDORDAVIOBankAccountCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table. It expects that table to belong to a
            ''' DataSet, because its DataSet is read for comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value; otherwise they are left alone so this table
                ' follows the DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two culture objects with the same
                ' name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, because no DataSet-level value
                ' is compared for them.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns and rows from the serialized data;
                ' InitVars then binds the column fields, without which every column property would
                ' return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    ' Each column property returns the cached field and performs no lookup, so it
                    ' returns Nothing if InitVars has not run or found no column of that name.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAccNameColumn() As DataColumn
                Get
                    Return Me.columnBankAccName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentEntityColumn() As DataColumn
                Get
                    Return Me.columnPaymentEntity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankGLColumn() As DataColumn
                Get
                    Return Me.columnBankGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DedicatedBankColumn() As DataColumn
                Get
                    Return Me.columnDedicatedBank
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultedBankLocColumn() As DataColumn
                Get
                    Return Me.columnDefaultedBankLoc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultedBankForColumn() As DataColumn
                Get
                    Return Me.columnDefaultedBankFor
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultedBankDistColumn() As DataColumn
                Get
                    Return Me.columnDefaultedBankDist
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankFlagColumn() As DataColumn
                Get
                    Return Me.columnBankFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until changes are accepted, so this
                    ' can be larger than the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOBankAccountCalsavoRow
                Get
                    ' The index follows Rows order; an index outside 0 to Count minus 1 throws.
                    ' The cast assumes the row is of the typed row class.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOBankAccountCalsavoRow(ByVal row As aaDORDAVIOBankAccountCalsavoRow)
                ' The row must have been created by this table's NewRow and not yet be in any
                ' table; otherwise Rows.Add throws.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOBankAccountCalsavoRow(ByVal qBankAccNo As String, ByVal BankAccName As String, ByVal qCPCode As String, ByVal PaymentEntity As String, ByVal BankGL As String, ByVal qCurrencyCode As String, ByVal DedicatedBank As Short, ByVal DefaultedBankLoc As Short, ByVal DefaultedBankFor As Short, ByVal DefaultedBankDist As Short, ByVal BankFlag As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal qFundCode As String) As aaDORDAVIOBankAccountCalsavoRow
                ' NewRow gives a detached row of this table's schema, which is filled before it is
                ' added.
                Dim rowaaDORDAVIOBankAccountCalsavoRow As aaDORDAVIOBankAccountCalsavoRow = CType(Me.NewRow,aaDORDAVIOBankAccountCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qBankAccNo, BankAccName, qCPCode, PaymentEntity, BankGL, qCurrencyCode, DedicatedBank, DefaultedBankLoc, DefaultedBankFor, DefaultedBankDist, BankFlag, KeyInDate, KeyInBy, qFundCode}
                ' Values are assigned by position, so the array order must match the table's
                ' column order. A value the column cannot take makes the assignment throw, and the
                ' row is then never added.
                rowaaDORDAVIOBankAccountCalsavoRow.ItemArray = columnValuesArray
                ' Adding the row raises the change events. If a primary key is defined on the
                ' table, a duplicate key combination makes Add throw.
                Me.Rows.Add(rowaaDORDAVIOBankAccountCalsavoRow)
                Return rowaaDORDAVIOBankAccountCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqBankAccNoqCPCodePaymentEntityqCurrencyCode(ByVal qBankAccNo As String, ByVal qCPCode As String, ByVal PaymentEntity As String, ByVal qCurrencyCode As String) As aaDORDAVIOBankAccountCalsavoRow
                ' Rows.Find searches on the table's primary key, so the four values must be in key
                ' column order. It returns Nothing when no row matches, and it throws if the table
                ' has no primary key.
                Return CType(Me.Rows.Find(New Object() {qBankAccNo, qCPCode, PaymentEntity, qCurrencyCode}),aaDORDAVIOBankAccountCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but not the rows into a new instance made by
                ' CreateInstance; InitVars is then needed because the clone's column fields start
                ' unbound.
                Dim cln As aaDORDAVIOBankAccountCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOBankAccountCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Base methods such as Clone call this method to get the typed class instead of a
                ' plain DataTable, which is why the cast in Clone succeeds.
                Return New aaDORDAVIOBankAccountCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, and a name with no matching column leaves its
                ' field Nothing. These names must therefore match the column names defined for the
                ' table.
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
