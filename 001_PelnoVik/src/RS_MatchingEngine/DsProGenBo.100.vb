' Defines two typed DataTables nested in the typed DataSet DsProGenBo, and neither table defines
' any columns, because InitClass and InitVars are empty and new rows get an empty ItemArray. Every
' row each table makes comes from NewRowFromBuilder, so the CType casts to the typed row in the
' add, index and event methods hold. The row-change overrides first let the DataTable base run its
' own handling, then re-raise the change as a typed event that carries the typed row and its
' DataRowAction. GetTypedTableSchema builds the XML schema type used when a table is serialized on
' its own. It adds the DataSet's schema to the caller's XmlSchemaSet unless a byte-by-byte
' comparison of serialized schemas in the same target namespace ends at the end of this schema's
' bytes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_UpdateRatingStageFrmBPAMStaticDataTable
            Inherits TypedTableBase(Of sp_UpdateRatingStageFrmBPAMStaticRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base class has handled the deletion request,
            ''' while the row still holds its current values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateRatingStageFrmBPAMStaticRowDeleting As sp_UpdateRatingStageFrmBPAMStaticRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateRatingStageFrmBPAMStaticRowDeleted As sp_UpdateRatingStageFrmBPAMStaticRowChangeEventHandler
            
            ''' <summary>
            ''' The row passed in should come from Newsp_UpdateRatingStageFrmBPAMStaticRow on this
            ''' table, because DataRowCollection.Add rejects a row that belongs to another table or
            ''' is already in a collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_UpdateRatingStageFrmBPAMStaticRow(ByVal row As sp_UpdateRatingStageFrmBPAMStaticRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_UpdateRatingStageFrmBPAMStaticRow() As sp_UpdateRatingStageFrmBPAMStaticRow
                ' NewRow goes through NewRowFromBuilder, so the object is already the typed row
                ' and the cast cannot fail.
                Dim rowsp_UpdateRatingStageFrmBPAMStaticRow As sp_UpdateRatingStageFrmBPAMStaticRow = CType(Me.NewRow,sp_UpdateRatingStageFrmBPAMStaticRow)
                ' The value array is empty because the table has no columns, so zero values match
                ' zero columns.
                Dim columnValuesArray() As Object = New Object() {}
                rowsp_UpdateRatingStageFrmBPAMStaticRow.ItemArray = columnValuesArray
                ' The row is added before it is returned, so the caller gets a row with RowState
                ' Added rather than a detached one.
                Me.Rows.Add(rowsp_UpdateRatingStageFrmBPAMStaticRow)
                Return rowsp_UpdateRatingStageFrmBPAMStaticRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' DataTable.Clone builds the copy through CreateInstance, which is why the cast
                ' back to this typed table succeeds; InitVars then rebinds any column fields on
                ' the copy.
                Dim cln As sp_UpdateRatingStageFrmBPAMStaticDataTable = CType(MyBase.Clone,sp_UpdateRatingStageFrmBPAMStaticDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Used by the DataTable base whenever it needs a fresh instance of the same typed
                ' table, for example during Clone.
                Return New sp_UpdateRatingStageFrmBPAMStaticDataTable()
            End Function
            
            ''' <summary>
            ''' Called after Clone and after deserialization to rebind column fields; with no
            ''' columns there is nothing to bind.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Called from the constructor between BeginInit and EndInit to define columns; it adds
            ''' none.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_UpdateRatingStageFrmBPAMStaticRow() As sp_UpdateRatingStageFrmBPAMStaticRow
                ' The returned row is detached: it holds no place in Rows until it is passed to
                ' Addsp_UpdateRatingStageFrmBPAMStaticRow.
                Return CType(Me.NewRow,sp_UpdateRatingStageFrmBPAMStaticRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This is the single place where the base class turns a DataRowBuilder into a row
                ' object, so every row of this table is of the typed row class.
                Return New sp_UpdateRatingStageFrmBPAMStaticRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the DataTable base which type to use when it creates arrays of rows.
                Return GetType(sp_UpdateRatingStageFrmBPAMStaticRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first so the untyped DataTable RowChanged event fires before
                ' the typed one.
                MyBase.OnRowChanged(e)
                ' e.Action tells handlers whether the change was an add, change, commit or
                ' rollback.
                RaiseEvent sp_UpdateRatingStageFrmBPAMStaticRowChanged(Me, New sp_UpdateRatingStageFrmBPAMStaticRowChangeEvent(CType(e.Row,sp_UpdateRatingStageFrmBPAMStaticRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent sp_UpdateRatingStageFrmBPAMStaticRowChanging(Me, New sp_UpdateRatingStageFrmBPAMStaticRowChangeEvent(CType(e.Row,sp_UpdateRatingStageFrmBPAMStaticRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' By this point the row's state is Deleted, so handlers that read its current
                ' values get an exception; only original values remain readable.
                RaiseEvent sp_UpdateRatingStageFrmBPAMStaticRowDeleted(Me, New sp_UpdateRatingStageFrmBPAMStaticRowChangeEvent(CType(e.Row,sp_UpdateRatingStageFrmBPAMStaticRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Fired before the row is marked deleted; an exception thrown from a handler stops
                ' the deletion.
                RaiseEvent sp_UpdateRatingStageFrmBPAMStaticRowDeleting(Me, New sp_UpdateRatingStageFrmBPAMStaticRowChangeEvent(CType(e.Row,sp_UpdateRatingStageFrmBPAMStaticRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_UpdateRatingStageFrmBPAMStaticRow(ByVal row As sp_UpdateRatingStageFrmBPAMStaticRow)
                ' Rows.Remove takes the row out of the collection at once instead of marking it
                ' Deleted, so no deletion remains to be sent to a data source.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' The complex type is a sequence of two wildcards plus two fixed attributes that
                ' identify the DataSet namespace and this table's type name.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A throwaway DsProGenBo instance supplies the namespace and the serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The XML Schema wildcard may occur from zero times upward, while the diffgram
                ' wildcard below must appear at least once.
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded maxOccurs.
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
                attribute2.FixedValue = "sp_UpdateRatingStageFrmBPAMStaticDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is added to xs below only when no schema already registered
                ' under the same target namespace passes the byte comparison.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' When the namespace is absent from the set, no comparison is needed and the code
                ' goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1 and reused for every
                        ' candidate comparison.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is truncated for each candidate so that bytes from the previous
                            ' schema never remain in it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per ReadByte, and the loop ends at
                                ' the end of s1 or at the first pair of bytes that differ; for
                                ' example, with 3-byte streams that differ at the first byte,
                                ' s1.Position stops at 1 and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the type is returned without
                                ' adding the DataSet schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate passed the comparison, so
                ' the DataSet schema joins the set before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_UpdateBNDStagePdfHstDataTable
            Inherits TypedTableBase(Of sp_UpdateBNDStagePdfHstRow)
            
            ''' <summary>
            ''' TableName is set before BeginInit, and InitClass runs between BeginInit and EndInit
            ''' so that any column setup is applied as one batch.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_UpdateBNDStagePdfHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies settings from an existing table: CaseSensitive, Locale and Namespace are
                ' set only where they differ from the source table's DataSet, so the others stay
                ' inherited from whatever DataSet the copy joins.
                MyBase.New
                Me.TableName = table.TableName
                ' Assumes table belongs to a DataSet, since table.DataSet is dereferenced with no
                ' check for Nothing.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, not by object reference.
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
                ' The base constructor rebuilds the table from serialized data, and InitVars must
                ' follow it to rebind column fields.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows also contains rows marked Deleted, so the count includes them until
                    ' AcceptChanges removes them.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UpdateBNDStagePdfHstRow
                Get
                    ' An index outside 0 to Count minus 1 throws from the Rows collection.
                    Return CType(Me.Rows(index),sp_UpdateBNDStagePdfHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four events below are raised by the row-change overrides, which this class
            ''' inherits behaviour for from the base DataTable.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateBNDStagePdfHstRowChanging As sp_UpdateBNDStagePdfHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateBNDStagePdfHstRowChanged As sp_UpdateBNDStagePdfHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateBNDStagePdfHstRowDeleting As sp_UpdateBNDStagePdfHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateBNDStagePdfHstRowDeleted As sp_UpdateBNDStagePdfHstRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_UpdateBNDStagePdfHstRow(ByVal row As sp_UpdateBNDStagePdfHstRow)
                ' DataRowCollection.Add rejects a row that is already in a table, so pass a row
                ' from Newsp_UpdateBNDStagePdfHstRow that has not been added yet.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_UpdateBNDStagePdfHstRow() As sp_UpdateBNDStagePdfHstRow
                ' The empty value array matches the zero columns, and the row is returned already
                ' added, with RowState Added.
                Dim rowsp_UpdateBNDStagePdfHstRow As sp_UpdateBNDStagePdfHstRow = CType(Me.NewRow,sp_UpdateBNDStagePdfHstRow)
                Dim columnValuesArray() As Object = New Object() {}
                rowsp_UpdateBNDStagePdfHstRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_UpdateBNDStagePdfHstRow)
                Return rowsp_UpdateBNDStagePdfHstRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the copy through CreateInstance, so the cast holds, and
                ' InitVars rebinds column fields on the copy.
                Dim cln As sp_UpdateBNDStagePdfHstDataTable = CType(MyBase.Clone,sp_UpdateBNDStagePdfHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Gives the DataTable base a typed instance whenever it needs a new table of this
                ' kind.
                Return New sp_UpdateBNDStagePdfHstDataTable()
            End Function
            
            ''' <summary>
            ''' Runs after Clone and deserialization; with no columns it has nothing to bind.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Runs from the constructor between BeginInit and EndInit and defines no columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_UpdateBNDStagePdfHstRow() As sp_UpdateBNDStagePdfHstRow
                ' The row returned is detached until it is added to Rows.
                Return CType(Me.NewRow,sp_UpdateBNDStagePdfHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row of this table is created here, which is what makes the typed casts in
                ' Item and the add methods hold.
                Return New sp_UpdateBNDStagePdfHstRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the DataTable base for building row arrays.
                Return GetType(sp_UpdateBNDStagePdfHstRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
