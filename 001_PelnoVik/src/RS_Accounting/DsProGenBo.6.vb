' Defines two typed DataTable classes nested in the DsProGenBo DataSet, each with one decimal
' column and one length-limited string column. Each table keeps references to its DataColumn
' objects in fields. InitClass creates and adds the columns when a table is built fresh. InitVars
' looks them up again by name after Clone or deserialization, so the typed column properties point
' at this table's own columns. Row events from the base DataTable are relayed as typed events
' after the base handlers run, and GetTypedTableSchema describes the table for XML serialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Accounting
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pGetMVFCByAssetClassDataTable
            Inherits Global.System.Data.TypedTableBase(Of pGetMVFCByAssetClassRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base DataTable has notified its own RowDeleting
            ''' handlers, with the row cast to the typed row class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetMVFCByAssetClassRowDeleting As pGetMVFCByAssetClassRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, after the base DataTable has finished its own deletion
            ''' handling for the row.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetMVFCByAssetClassRowDeleted As pGetMVFCByAssetClassRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row that is already built, usually one from NewpGetMVFCByAssetClassRow;
            ''' Rows.Add throws if the row already belongs to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpGetMVFCByAssetClassRow(ByVal row As pGetMVFCByAssetClassRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are placed by position, so the array order must stay TotMV then qAssetClass,
            ''' the order in which InitClass adds the columns. The values are written while the row
            ''' is still detached, and Rows.Add then attaches it, which runs the Changing and
            ''' Changed relays with action Add. Example: (1250.50D, "EQ") yields a row whose TotMV
            ''' is 1250.50 and whose qAssetClass is "EQ". A qAssetClass longer than 10 characters is
            ''' rejected by the MaxLength rule.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpGetMVFCByAssetClassRow(ByVal TotMV As Decimal, ByVal qAssetClass As String) As pGetMVFCByAssetClassRow
                Dim rowpGetMVFCByAssetClassRow As pGetMVFCByAssetClassRow = CType(Me.NewRow,pGetMVFCByAssetClassRow)
                Dim columnValuesArray() As Object = New Object() {TotMV, qAssetClass}
                rowpGetMVFCByAssetClassRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpGetMVFCByAssetClassRow)
                Return rowpGetMVFCByAssetClassRow
            End Function
            
            ''' <summary>
            ''' MyBase.Clone builds the copy through CreateInstance and copies the column schema but
            ''' not the rows. The copy's column fields are still empty at that point, so InitVars
            ''' must run before the copy's typed column properties are used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pGetMVFCByAssetClassDataTable = CType(MyBase.Clone,pGetMVFCByAssetClassDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base DataTable operations such as Clone and Copy create this typed class
            ''' instead of a plain DataTable, which is what makes the cast in Clone succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pGetMVFCByAssetClassDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds the column fields by name to columns that already exist in the collection.
            ''' If a column is renamed in InitClass but not here, the field is left Nothing, because
            ''' the name lookup returns Nothing for an unknown name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTotMV = MyBase.Columns("TotMV")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            End Sub
            
            ''' <summary>
            ''' Builds the schema of a fresh table. The order of Columns.Add fixes the ItemArray
            ''' positions used by AddpGetMVFCByAssetClassRow: TotMV at 0 and qAssetClass at 1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTotMV = New Global.System.Data.DataColumn("TotMV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotMV)
                Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                ' TotMV cannot be changed on a row once it is in the table. qAssetClass has no
                ' null rule, so rows may carry DBNull there.
                Me.columnTotMV.ReadOnly = true
                Me.columnqAssetClass.MaxLength = 10
            End Sub
            
            ''' <summary>
            ''' NewRow goes through NewRowFromBuilder, so the cast succeeds. Both columns start as
            ''' DBNull until they are assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpGetMVFCByAssetClassRow() As pGetMVFCByAssetClassRow
                Return CType(Me.NewRow,pGetMVFCByAssetClassRow)
            End Function
            
            ''' <summary>
            ''' Called by the base DataTable whenever it needs a new row object, so rows made by
            ''' this table are pGetMVFCByAssetClassRow instances; the casts in the event relays
            ''' depend on this.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pGetMVFCByAssetClassRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pGetMVFCByAssetClassRow)
            End Function
            
            ''' <summary>
            ''' Base handling runs first, so plain RowChanged subscribers are notified before typed
            ''' ones. The typed event is raised only when its backing delegate is set, so no event
            ''' arguments are built when nobody listens.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pGetMVFCByAssetClassRowChangedEvent) Is Nothing) Then
                    RaiseEvent pGetMVFCByAssetClassRowChanged(Me, New pGetMVFCByAssetClassRowChangeEvent(CType(e.Row,pGetMVFCByAssetClassRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same relay for RowChanging, which the base class raises before the change is
            ''' committed to the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pGetMVFCByAssetClassRowChangingEvent) Is Nothing) Then
                    RaiseEvent pGetMVFCByAssetClassRowChanging(Me, New pGetMVFCByAssetClassRowChangeEvent(CType(e.Row,pGetMVFCByAssetClassRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Relays RowDeleted as a typed event and passes along the base action value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pGetMVFCByAssetClassRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pGetMVFCByAssetClassRowDeleted(Me, New pGetMVFCByAssetClassRowChangeEvent(CType(e.Row,pGetMVFCByAssetClassRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Relays RowDeleting. The base call comes first, matching the order in the other
            ''' relays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pGetMVFCByAssetClassRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pGetMVFCByAssetClassRowDeleting(Me, New pGetMVFCByAssetClassRowChangeEvent(CType(e.Row,pGetMVFCByAssetClassRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes and accepts the row in one step, so the row leaves the table
            ''' completely instead of staying behind as a deleted row for a later update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepGetMVFCByAssetClassRow(ByVal row As pGetMVFCByAssetClassRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for XML serialization of this table type. It returns a complex type
            ''' whose sequence allows any number of elements from the XML Schema namespace, for an
            ''' inline schema, followed by one element from the DataSet diffgram namespace, which
            ''' carries the data. Two fixed attributes record the DataSet namespace and the table
            ''' class name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' ds is a fresh DsProGenBo, used only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how System.Xml.Schema expresses an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pGetMVFCByAssetClassDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's own schema must also be present in xs for the returned type to
                ' resolve. The block below avoids adding a second copy of it.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema with the same target namespace may still be a different schema, so each
                ' candidate is serialized and compared byte for byte with this one.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds this DataSet's schema once. s2 is emptied and refilled for each
                        ' candidate, so only two buffers are used however many candidates there
                        ' are.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot be equal, so the byte loop runs
                            ' only when the lengths match. Example: if both are 4000 bytes and the
                            ' first mismatch is at index 120, s1.Position stops at 121 and the
                            ' next candidate is tried. If there is no mismatch, Position reaches
                            ' 4000 and the existing schema is reused.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The position test comes before the reads, so the loop stops at
                                ' the end of s1 without reading past it. The loop body is empty
                                ' because the comparison itself advances both streams.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already in xs, so the type is
                                    ' returned without adding anything; the Finally block still
                                    ' closes both streams.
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
                ' Reached when the namespace was absent or no candidate matched. Adding the schema
                ' here makes it available in the caller's schema set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionTrnFundBrokerExpDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnFundBrokerExpRow)
            
            ''' <summary>
            ''' Cached reference to the CummAmount column. It is set by InitClass for a new table or
            ''' by InitVars after cloning or deserialization, and CummAmountColumn returns it.
            ''' </summary>
            Private columnCummAmount As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Cached reference to the qCPCode column, kept the same way as columnCummAmount.
            ''' </summary>
            Private columnqCPCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TableName is set before the columns are built. BeginInit and EndInit bracket
            ''' InitClass so the table finishes initializing only after both columns and their rules
            ''' exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionTrnFundBrokerExp"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, but no columns or rows.
            ''' CaseSensitive, Locale and Namespace are copied only when the source differs from its
            ''' DataSet; otherwise this table keeps following whatever DataSet it joins. The source
            ''' table must belong to a DataSet, since table.DataSet is read without a check, and the
            ''' column fields are not set here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form rather than by reference.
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
            ''' Deserialization constructor. The base restores columns and rows from info, and
            ''' InitVars then binds the column fields to those restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns Nothing until InitClass or InitVars has run on this instance.
            ''' </summary>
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
            ''' Browsable(false) keeps the row count out of property grids and designers. The value
            ''' is read live from Rows.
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
            ''' Typed indexer over Rows. An index outside 0 to Count - 1 throws
            ''' IndexOutOfRangeException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnFundBrokerExpRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexPositionTrnFundBrokerExpRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnFundBrokerExpRowChanging As pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnFundBrokerExpRowChanged As pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnFundBrokerExpRowDeleting As pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnFundBrokerExpRowDeleted As pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row built with NewpLorvoVexPositionTrnFundBrokerExpRow. qCPCode must be
            ''' non-null by then, or Rows.Add throws NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTrnFundBrokerExpRow(ByVal row As pLorvoVexPositionTrnFundBrokerExpRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values go in by position, CummAmount then qCPCode, matching the column order in
            ''' InitClass. Example: (980.00D, "BRK01") gives a row with those two values. A qCPCode
            ''' of Nothing or longer than 20 characters is rejected, and no row is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTrnFundBrokerExpRow(ByVal CummAmount As Decimal, ByVal qCPCode As String) As pLorvoVexPositionTrnFundBrokerExpRow
                Dim rowpLorvoVexPositionTrnFundBrokerExpRow As pLorvoVexPositionTrnFundBrokerExpRow = CType(Me.NewRow,pLorvoVexPositionTrnFundBrokerExpRow)
                Dim columnValuesArray() As Object = New Object() {CummAmount, qCPCode}
                rowpLorvoVexPositionTrnFundBrokerExpRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexPositionTrnFundBrokerExpRow)
                Return rowpLorvoVexPositionTrnFundBrokerExpRow
            End Function
            
            ''' <summary>
            ''' Same rebind as in the other table's Clone: the base copy has columns, but its fields
            ''' stay empty until InitVars runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pLorvoVexPositionTrnFundBrokerExpDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnFundBrokerExpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Gives base operations a new instance of this typed class, which the cast in Clone
            ''' relies on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pLorvoVexPositionTrnFundBrokerExpDataTable()
            End Function
            
            ''' <summary>
            ''' Looks the columns up by the names InitClass gives them; a name mismatch leaves the
            ''' field Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnCummAmount = MyBase.Columns("CummAmount")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
            End Sub
            
            ''' <summary>
            ''' Column order here fixes the ItemArray positions: CummAmount at 0 and qCPCode at 1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnCummAmount = New Global.System.Data.DataColumn("CummAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummAmount)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                ' CummAmount becomes fixed once the row is in the table. qCPCode is the required
                ' value: it may not be null and holds at most 20 characters.
                Me.columnCummAmount.ReadOnly = true
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Both columns start as DBNull. qCPCode must be assigned before the row is added
            ''' because it disallows nulls.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnFundBrokerExpRow() As pLorvoVexPositionTrnFundBrokerExpRow
                ' The row returned here is detached. It joins the table only after
                ' AddpLorvoVexPositionTrnFundBrokerExpRow or Rows.Add.
                Return CType(Me.NewRow,pLorvoVexPositionTrnFundBrokerExpRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
