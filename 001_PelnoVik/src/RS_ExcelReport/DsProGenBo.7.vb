' Defines part of a typed DataSet for report data: it finishes one broker table class and fully
' defines a two-column table, CummAmount and qCPCode. Rows are created through the NewRow and
' NewRowFromBuilder override pair, so every row in these tables is of the typed row class, and the
' typed casts in the indexer and the event relays depend on that. Column fields are filled by
' InitClass when a table is built from scratch, and by InitVars when columns already exist after
' deserialization or cloning. The base row events are re-raised as typed events. A shared schema
' method adds the DataSet schema to a schema set only when no matching copy is found there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionTrnFundBrokerExpDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnFundBrokerExpRow)
            
            ''' <summary>
            ''' The base DataTable calls this whenever it builds a row, so every row in this table
            ''' is the typed row class and the casts elsewhere hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pLorvoVexPositionTrnFundBrokerExpRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when creating arrays of
            ''' rows for this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexPositionTrnFundBrokerExpRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so DataTable.RowChanged subscribers are notified
                ' before the typed event fires.
                MyBase.OnRowChanged(e)
                ' The null check skips allocating the typed event arguments when nothing is
                ' subscribed; e.Action passes through unchanged, such as Add or Change.
                If (Not (Me.pLorvoVexPositionTrnFundBrokerExpRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnFundBrokerExpRowChanged(Me, New pLorvoVexPositionTrnFundBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnFundBrokerExpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Changing and Deleting fire before the change is committed, so an exception
                ' thrown by a typed handler propagates back into the base table's edit.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionTrnFundBrokerExpRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnFundBrokerExpRowChanging(Me, New pLorvoVexPositionTrnFundBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnFundBrokerExpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionTrnFundBrokerExpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnFundBrokerExpRowDeleted(Me, New pLorvoVexPositionTrnFundBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnFundBrokerExpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionTrnFundBrokerExpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnFundBrokerExpRowDeleting(Me, New pLorvoVexPositionTrnFundBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnFundBrokerExpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that change straight away, so the row is
            ''' detached and is not kept as a pending deletion for a later database update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTrnFundBrokerExpRow(ByVal row As pLorvoVexPositionTrnFundBrokerExpRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema for this table type to XmlSerializer, which finds it through
            ''' the XmlSchemaProvider attribute on the class. The returned complex type describes
            ''' the table's wire shape, and the full DataSet schema is registered in xs as a side
            ''' effect.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' A fresh DataSet is built only so that its namespace and serializable schema can
                ' be read.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard accepts any number of elements from the XML Schema namespace,
                ' from zero up to unbounded, and Lax processing validates them only when a
                ' matching declaration is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the diffgram namespace,
                ' which carries the row data and change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes let a reader match the XML to this DataSet namespace
                ' and to this exact table class name.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTrnFundBrokerExpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Adding a second schema with the same target namespace could conflict in the set,
                ' so existing schemas for that namespace are compared byte for byte before
                ' anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, and each candidate is
                        ' then written into s2, which is reused after being reset with
                        ' SetLength(0).
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot match, so the byte scan runs
                            ' only when the two lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together one byte at a time. For example,
                                ' with two 500-byte streams that differ at the 37th byte, the loop
                                ' stops with s1.Position at 37, which is not 500, so the search
                                ' moves on to the next candidate.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the schema is
                                ' already in the set and the type is returned without adding it
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both memory streams are closed on every path, including the early Return
                        ' from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or when no candidate matched, so the
                ' DataSet schema is added to the caller's set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionTrnComBrokerExpDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnComBrokerExpRow)
            
            ''' <summary>
            ''' Holds the column object created by InitClass or looked up by InitVars. The typed
            ''' accessors read through these fields, so a field that is never set stays Nothing.
            ''' </summary>
            Private columnCummAmount As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Building a table from scratch names it, then creates its columns inside BeginInit
            ''' and EndInit so the column setup is applied as a single batch.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionTrnComBrokerExp"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an untyped table. table.DataSet must not be Nothing, because
            ''' each comparison reads the owning DataSet's value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value, so a table that inherited them keeps inheriting.
                ' Prefix and MinimumCapacity are always copied. No columns are created here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name through ToString rather than by object reference.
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
            ''' Deserialization restores the columns through the base constructor, so only the field
            ''' bindings need rebuilding, with InitVars instead of InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCummAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every row in Rows, including rows marked Deleted. Browsable(False) hides it
            ''' from designer property grids.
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
            ''' The index goes straight to Rows, so an index outside 0 to Count-1 throws there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnComBrokerExpRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexPositionTrnComBrokerExpRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the DataTable row events, but their handlers receive
            ''' the typed row instead of a plain DataRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnComBrokerExpRowChanging As pLorvoVexPositionTrnComBrokerExpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnComBrokerExpRowChanged As pLorvoVexPositionTrnComBrokerExpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnComBrokerExpRowDeleting As pLorvoVexPositionTrnComBrokerExpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnComBrokerExpRowDeleted As pLorvoVexPositionTrnComBrokerExpRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that came from NewpLorvoVexPositionTrnComBrokerExpRow; a row that already
            ''' belongs to a table cannot be added again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTrnComBrokerExpRow(ByVal row As pLorvoVexPositionTrnComBrokerExpRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. The argument order must match the column order
            ''' set up in InitClass, which is CummAmount first and then qCPCode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTrnComBrokerExpRow(ByVal CummAmount As Decimal, ByVal qCPCode As String) As pLorvoVexPositionTrnComBrokerExpRow
                Dim rowpLorvoVexPositionTrnComBrokerExpRow As pLorvoVexPositionTrnComBrokerExpRow = CType(Me.NewRow,pLorvoVexPositionTrnComBrokerExpRow)
                ' The values are assigned by position through ItemArray, so reordering the columns
                ' in InitClass would put each value into the wrong column.
                Dim columnValuesArray() As Object = New Object() {CummAmount, qCPCode}
                rowpLorvoVexPositionTrnComBrokerExpRow.ItemArray = columnValuesArray
                ' A Nothing qCPCode fails here because that column disallows nulls, and so does a
                ' code longer than 20 characters.
                Me.Rows.Add(rowpLorvoVexPositionTrnComBrokerExpRow)
                Return rowpLorvoVexPositionTrnComBrokerExpRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the columns,
                ' but the copy's column fields start empty, so InitVars has to bind them before
                ' the returned table is used.
                Dim cln As pLorvoVexPositionTrnComBrokerExpDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnComBrokerExpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations such as Clone and Copy produce this typed table rather than a
            ''' plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pLorvoVexPositionTrnComBrokerExpDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the fields to columns that already exist by name. A column missing from
            ''' Columns leaves its field as Nothing and its accessor property returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnCummAmount = MyBase.Columns("CummAmount")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Both columns map as XML elements and have no expression; CummAmount holds
                ' Decimal values and qCPCode holds strings.
                Me.columnCummAmount = New Global.System.Data.DataColumn("CummAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummAmount)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                ' CummAmount is read-only and may hold null, while qCPCode is required and capped
                ' at 20 characters. With these rules a 21-character code is rejected when it is
                ' assigned.
                Me.columnCummAmount.ReadOnly = true
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' The cast to the typed row holds because the base NewRow builds the row through
            ''' NewRowFromBuilder below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnComBrokerExpRow() As pLorvoVexPositionTrnComBrokerExpRow
                ' The new row is detached. It is not part of the table until it is passed to
                ' AddpLorvoVexPositionTrnComBrokerExpRow.
                Return CType(Me.NewRow,pLorvoVexPositionTrnComBrokerExpRow)
            End Function
            
            ''' <summary>
            ''' Every row of this table is created here, including rows built by NewRow, by loading
            ''' data and by cloning.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pLorvoVexPositionTrnComBrokerExpRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexPositionTrnComBrokerExpRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs before the typed event here as well, and the row cast
                ' depends on NewRowFromBuilder having created the row.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexPositionTrnComBrokerExpRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnComBrokerExpRowChanged(Me, New pLorvoVexPositionTrnComBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnComBrokerExpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before a change is applied, so handlers see the row while the edit is
                ' still pending.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionTrnComBrokerExpRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnComBrokerExpRowChanging(Me, New pLorvoVexPositionTrnComBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnComBrokerExpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row is already marked Deleted at this point, so reading its current values
                ' from a handler fails; only its original values can still be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionTrnComBrokerExpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnComBrokerExpRowDeleted(Me, New pLorvoVexPositionTrnComBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnComBrokerExpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the deletion, while the row's values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionTrnComBrokerExpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnComBrokerExpRowDeleting(Me, New pLorvoVexPositionTrnComBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnComBrokerExpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row straight away instead of marking it Deleted, so no deletion is left
            ''' for a later database update; use the row's Delete method when that deletion has to
            ''' be tracked.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTrnComBrokerExpRow(ByVal row As pLorvoVexPositionTrnComBrokerExpRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
