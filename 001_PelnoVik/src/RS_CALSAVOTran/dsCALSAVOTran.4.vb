' Defines members of two typed lookup tables nested in the dsCALSAVOTran DataSet: adding rows,
' cloning, typed row events and publishing an XML schema. Rows added through the Add methods go
' into Rows, and the event overrides rewrap the base change and delete notifications so handlers
' get the typed row instead of a plain DataRow. GetTypedTableSchema describes the table for XML
' serialization and registers the DataSet schema in the caller's schema set, skipping it when an
' identical copy is already there. The second table's constructors set its name and settings, then
' run InitClass between BeginInit and EndInit.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits DataSet
    
    Partial Public Class paaDORDAVIOFundCalsavoLookUpDataTable
        Inherits TypedTableBase(Of paaDORDAVIOFundCalsavoLookUpRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpaaDORDAVIOFundCalsavoLookUpRow(ByVal row As paaDORDAVIOFundCalsavoLookUpRow)
            ' Rows.Add raises the RowChanging and RowChanged pair with the Add action, which the
            ' overrides below forward as typed events; a row that already belongs to a table is
            ' rejected with an exception.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpaaDORDAVIOFundCalsavoLookUpRow() As paaDORDAVIOFundCalsavoLookUpRow
            ' NewRow goes through NewRowFromBuilder, so this cast always succeeds.
            Dim rowpaaDORDAVIOFundCalsavoLookUpRow As paaDORDAVIOFundCalsavoLookUpRow = CType(Me.NewRow,paaDORDAVIOFundCalsavoLookUpRow)
            ' An empty value array sets no column, so the row keeps the defaults NewRow gave it
            ' before it is appended.
            Dim columnValuesArray() As Object = New Object() {}
            rowpaaDORDAVIOFundCalsavoLookUpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpaaDORDAVIOFundCalsavoLookUpRow)
            Return rowpaaDORDAVIOFundCalsavoLookUpRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the schema into a fresh instance made by CreateInstance;
            ' InitVars then rebinds that copy's own state, though in this table it has nothing to
            ' set.
            Dim cln As paaDORDAVIOFundCalsavoLookUpDataTable = CType(MyBase.Clone,paaDORDAVIOFundCalsavoLookUpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Clone uses this to get the typed table rather than a plain DataTable.
            Return New paaDORDAVIOFundCalsavoLookUpDataTable()
        End Function
        
        ''' <summary>
        ''' InitVars and InitClass are both empty here, so they set up no columns; Clone still calls
        ''' InitVars after copying.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        ''' <summary>
        ''' The row is detached and is not in Rows until it is passed to
        ''' AddpaaDORDAVIOFundCalsavoLookUpRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpaaDORDAVIOFundCalsavoLookUpRow() As paaDORDAVIOFundCalsavoLookUpRow
            Return CType(Me.NewRow,paaDORDAVIOFundCalsavoLookUpRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table creates is a paaDORDAVIOFundCalsavoLookUpRow, so the casts in the event
            ' overrides hold.
            Return New paaDORDAVIOFundCalsavoLookUpRow(builder)
        End Function
        
        ''' <summary>
        ''' The base class uses this type where it must build row arrays with the right element
        ''' type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(paaDORDAVIOFundCalsavoLookUpRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers see the change before
            ' the typed event; the typed event args are only built when someone has subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.paaDORDAVIOFundCalsavoLookUpRowChangedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOFundCalsavoLookUpRowChanged(Me, New paaDORDAVIOFundCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOFundCalsavoLookUpRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.paaDORDAVIOFundCalsavoLookUpRowChangingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOFundCalsavoLookUpRowChanging(Me, New paaDORDAVIOFundCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOFundCalsavoLookUpRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By this point the row is deleted, and reading its current values throws, so typed
            ' Deleted handlers can read only its Original version.
            MyBase.OnRowDeleted(e)
            If (Not (Me.paaDORDAVIOFundCalsavoLookUpRowDeletedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOFundCalsavoLookUpRowDeleted(Me, New paaDORDAVIOFundCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOFundCalsavoLookUpRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.paaDORDAVIOFundCalsavoLookUpRowDeletingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOFundCalsavoLookUpRowDeleting(Me, New paaDORDAVIOFundCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOFundCalsavoLookUpRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepaaDORDAVIOFundCalsavoLookUpRow(ByVal row As paaDORDAVIOFundCalsavoLookUpRow)
            ' Rows.Remove detaches the row outright rather than marking it Deleted, so no deleted
            ' row is left behind for a later update; the row's own Delete keeps one.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' The type is a sequence allowing any number of XML Schema elements followed by one
            ' diffgram element, both checked laxly, plus fixed namespace and tableTypeName
            ' attributes that name the DataSet's namespace and this table class.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance supplies the namespace and the serializable schema.
            Dim ds As dsCALSAVOTran = New dsCALSAVOTran()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema appear any number
            ' of times, including none; the diffgram part keeps the default MaxOccurs of 1 and
            ' requires at least one.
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
            attribute2.FixedValue = "paaDORDAVIOFundCalsavoLookUpDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A content comparison is needed only when the set already holds schemas for this
            ' target namespace; otherwise the schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1; each candidate is written into
                    ' s2, truncated first with SetLength(0) so bytes from a longer earlier schema
                    ' cannot remain.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap filter before the byte-by-byte walk.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together and the loop stops at the first
                            ' differing byte or at the end of s1; for two 500-byte outputs that
                            ' match throughout, s1.Position ends at 500, equal to its Length.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already registered, so the type is
                                ' returned without adding another copy.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally also runs on the early return, so both memory streams are closed
                    ' on every path out of the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema for the namespace exists or none matched byte for byte; in
            ' the latter case the set then holds two differing schemas under one namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class paaDORDAVIOFundGrpCalsavoLookUpDataTable
        Inherits TypedTableBase(Of paaDORDAVIOFundGrpCalsavoLookUpRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The table name is set before InitClass so whatever InitClass builds belongs to the
            ' named table; BeginInit and EndInit bracket the setup so it is applied as one
            ' initialization.
            MyBase.New
            Me.TableName = "paaDORDAVIOFundGrpCalsavoLookUp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' The source table must belong to a DataSet, since its DataSet settings are read.
            ' CaseSensitive, Locale and Namespace are copied only when the source differs from its
            ' DataSet, so otherwise they keep following the DataSet; locales are compared by name,
            ' so en-US against fr-FR counts as different.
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
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the table from the serialized data; InitVars then
            ' rebinds this class's state to the restored table.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Hidden from designers by Browsable(false); the value is Rows.Count.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOFundGrpCalsavoLookUpRow
            Get
                ' An index outside 0 to Count minus 1 throws from the underlying Rows collection.
                Return CType(Me.Rows(index),paaDORDAVIOFundGrpCalsavoLookUpRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOFundGrpCalsavoLookUpRowChanging As paaDORDAVIOFundGrpCalsavoLookUpRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOFundGrpCalsavoLookUpRowChanged As paaDORDAVIOFundGrpCalsavoLookUpRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOFundGrpCalsavoLookUpRowDeleting As paaDORDAVIOFundGrpCalsavoLookUpRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOFundGrpCalsavoLookUpRowDeleted As paaDORDAVIOFundGrpCalsavoLookUpRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpaaDORDAVIOFundGrpCalsavoLookUpRow(ByVal row As paaDORDAVIOFundGrpCalsavoLookUpRow)
            ' As with the first table, a row that already belongs to a table is rejected, and
            ' Rows.Add raises the change notifications.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpaaDORDAVIOFundGrpCalsavoLookUpRow() As paaDORDAVIOFundGrpCalsavoLookUpRow
            ' As in the first table, the empty value array sets no column, so the appended row
            ' keeps NewRow's defaults.
            Dim rowpaaDORDAVIOFundGrpCalsavoLookUpRow As paaDORDAVIOFundGrpCalsavoLookUpRow = CType(Me.NewRow,paaDORDAVIOFundGrpCalsavoLookUpRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowpaaDORDAVIOFundGrpCalsavoLookUpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpaaDORDAVIOFundGrpCalsavoLookUpRow)
            Return rowpaaDORDAVIOFundGrpCalsavoLookUpRow
        End Function
        
    End Class
    
End Class
End Namespace
