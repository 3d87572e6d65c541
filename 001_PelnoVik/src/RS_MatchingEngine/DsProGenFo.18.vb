' Defines typed DataTable classes nested inside the DsProGenFo DataSet. A table's public
' constructor sets its name and calls InitClass between BeginInit and EndInit to build its
' columns. The Clone and deserialization paths instead call InitVars, which rebinds the column
' fields to columns that already exist. NewRowFromBuilder makes NewRow return the typed row class,
' which the typed Add, New and Item members cast to. The OnRow overrides forward base row events
' to typed events. Each GetTypedTableSchema builds an XML schema type for its table and adds the
' DataSet schema to the caller's schema set unless a matching copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class TmpFENNODEX_AIMS_TradeImportDataTable
            Inherits TypedTableBase(Of TmpFENNODEX_AIMS_TradeImportRow)
            
            ''' <summary>
            ''' Returns a complex type whose content is any number of XML Schema elements followed
            ''' by at least one diffgram element, tagged with the DataSet namespace and this table's
            ''' type name. As a side effect it may add the DataSet schema to xs. xs must not be
            ''' Nothing, because its members are called.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenFo is created only to read its Namespace and its serializable
                ' schema; no rows are involved.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part appear
                ' zero or more times with no practical upper limit.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates this content only when a schema for it is known, and
                ' otherwise accepts it unchecked.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must appear at least once; MaxOccurs keeps its default of
                ' one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace ties the type to the DataSet's namespace, so a document that
                ' carries a different value does not match this type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This string must stay equal to the class name; renaming the class without
                ' changing it would make the fixed value describe a different type.
                attribute2.FixedValue = "TmpFENNODEX_AIMS_TradeImportDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema's TargetNamespace is the key used both to look for an existing copy
                ' in xs and to add this one.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when xs already holds schemas under the same
                ' target namespace; otherwise control goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1 and reused as the
                        ' reference for every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, so bytes from the
                            ' previous candidate cannot remain in it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot hold the same bytes, so the byte
                            ' scan is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty: the work is done by ReadByte in the
                                ' condition, which advances both streams together until s1 is
                                ' exhausted or a pair of reads differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match, so the type is
                                ' returned without adding dsSchema to xs a second time.
                                If (s1.Position = s1.Length) Then
                                    ' Returning from inside the Try still runs the Finally block,
                                    ' so both streams are closed on this path too.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both memory streams are closed here whether the scan found a match, ran
                        ' out of candidates, or threw.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or when no candidate was accepted as a
                ' match. In both cases the DataSet schema is added so later callers find it in xs.
                xs.Add(dsSchema)
                ' The same type object is returned on both paths; only the side effect on xs
                ' differs.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class SELDALIX_MstClient_GetSIDataTable
            Inherits TypedTableBase(Of SELDALIX_MstClient_GetSIRow)
            
            ''' <summary>
            ''' Holds the Principal column. InitClass sets it when the table is constructed, and
            ''' InitVars sets it again after Clone or deserialization.
            ''' </summary>
            Private columnPrincipal As DataColumn
            
            ''' <summary>
            ''' Holds the SIFlag column; it is set on the same two paths as columnPrincipal.
            ''' </summary>
            Private columnSIFlag As DataColumn
            
            ''' <summary>
            ''' Builds an empty table with its two columns. InitClass runs between BeginInit and
            ''' EndInit, so the column setup happens as one initialization step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "SELDALIX_MstClient_GetSI"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Makes an empty typed table that copies settings from an existing untyped table but
            ''' builds no columns. The source table must belong to a DataSet, because that DataSet's
            ''' properties are read for the comparisons.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise this table is left to take them from
                ' whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names rather than by reference, so two
                ' equal cultures count as the same.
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
            ''' Used when a serialized table is restored. The base constructor restores the columns,
            ''' so only InitVars runs here; InitClass would try to add Principal and SIFlag a second
            ''' time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PrincipalColumn() As DataColumn
                Get
                    Return Me.columnPrincipal
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SIFlagColumn() As DataColumn
                Get
                    Return Me.columnSIFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count includes rows marked Deleted until changes are accepted, so it can exceed
            ''' the number of live rows.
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
            ''' The index runs from 0 to Count - 1. An index outside that range throws from Rows,
            ''' and the cast succeeds because NewRowFromBuilder creates only typed rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_MstClient_GetSIRow
                Get
                    Return CType(Me.Rows(index),SELDALIX_MstClient_GetSIRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the OnRow overrides below, and only when
            ''' at least one handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClient_GetSIRowChanging As SELDALIX_MstClient_GetSIRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClient_GetSIRowChanged As SELDALIX_MstClient_GetSIRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClient_GetSIRowDeleting As SELDALIX_MstClient_GetSIRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClient_GetSIRowDeleted As SELDALIX_MstClient_GetSIRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_MstClient_GetSIRow(ByVal row As SELDALIX_MstClient_GetSIRow)
                ' The row must have been created by this table, for example with
                ' NewSELDALIX_MstClient_GetSIRow, and must not already belong to a table.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row, fills it in column order, and adds it. For example, ("ABC", 1) gives
            ''' Principal "ABC" and SIFlag 1. A Principal longer than 50 characters is rejected
            ''' because of the MaxLength set in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSELDALIX_MstClient_GetSIRow(ByVal Principal As String, ByVal SIFlag As Byte) As SELDALIX_MstClient_GetSIRow
                Dim rowSELDALIX_MstClient_GetSIRow As SELDALIX_MstClient_GetSIRow = CType(Me.NewRow,SELDALIX_MstClient_GetSIRow)
                Dim columnValuesArray() As Object = New Object() {Principal, SIFlag}
                ' The array must follow the column order, Principal then SIFlag; swapping the two
                ' would put the values in the wrong columns or fail the Byte conversion.
                rowSELDALIX_MstClient_GetSIRow.ItemArray = columnValuesArray
                ' Adding the row raises the changing and changed notifications, so the typed
                ' RowChanging and RowChanged events fire from here.
                Me.Rows.Add(rowSELDALIX_MstClient_GetSIRow)
                Return rowSELDALIX_MstClient_GetSIRow
            End Function
            
            ''' <summary>
            ''' Base Clone copies the table structure into an instance made by CreateInstance.
            ''' InitVars then rebinds the copy's column fields by name, so its typed column
            ''' properties refer to the copy's own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As SELDALIX_MstClient_GetSIDataTable = CType(MyBase.Clone,SELDALIX_MstClient_GetSIDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Base operations that need a new instance, such as Clone, get this typed class here
            ''' instead of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New SELDALIX_MstClient_GetSIDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name. If a column with that name is missing, the field is
            ''' left Nothing, and the matching typed property returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnPrincipal = MyBase.Columns("Principal")
                Me.columnSIFlag = MyBase.Columns("SIFlag")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes the ItemArray order used by
                ' AddSELDALIX_MstClient_GetSIRow: Principal first, then SIFlag.
                Me.columnPrincipal = New DataColumn("Principal", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrincipal)
                ' SIFlag holds a Byte, so only values from 0 to 255 fit.
                Me.columnSIFlag = New DataColumn("SIFlag", GetType(Byte), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSIFlag)
                ' For this String column, a value longer than 50 characters is rejected when it is
                ' assigned.
                Me.columnPrincipal.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_MstClient_GetSIRow() As SELDALIX_MstClient_GetSIRow
                Return CType(Me.NewRow,SELDALIX_MstClient_GetSIRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This override makes NewRow return the typed row class. The casts in Item, the
                ' Add overload and NewSELDALIX_MstClient_GetSIRow depend on it.
                Return New SELDALIX_MstClient_GetSIRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when it needs the row
            ''' type, for example to build row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(SELDALIX_MstClient_GetSIRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so the base DataTable events fire before the typed one.
            ''' The cast of e.Row is valid because every row of this table is typed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The Event field is the hidden delegate field that Visual Basic creates for the
                ' event. When it is Nothing, no handler is attached, and no event argument object
                ' is built.
                If (Not (Me.SELDALIX_MstClient_GetSIRowChangedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClient_GetSIRowChanged(Me, New SELDALIX_MstClient_GetSIRowChangeEvent(CType(e.Row,SELDALIX_MstClient_GetSIRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged, for the notification raised before a change is
            ''' applied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.SELDALIX_MstClient_GetSIRowChangingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClient_GetSIRowChanging(Me, New SELDALIX_MstClient_GetSIRowChangeEvent(CType(e.Row,SELDALIX_MstClient_GetSIRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern, raised after a row has been deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.SELDALIX_MstClient_GetSIRowDeletedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClient_GetSIRowDeleted(Me, New SELDALIX_MstClient_GetSIRowChangeEvent(CType(e.Row,SELDALIX_MstClient_GetSIRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern, raised before a row is deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.SELDALIX_MstClient_GetSIRowDeletingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClient_GetSIRowDeleting(Me, New SELDALIX_MstClient_GetSIRowChangeEvent(CType(e.Row,SELDALIX_MstClient_GetSIRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out at once rather than marking it Deleted, so no pending
            ''' delete remains for a later update to act on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_MstClient_GetSIRow(ByVal row As SELDALIX_MstClient_GetSIRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Works the same way as the schema function of the first table class in this file.
            ''' Only the tableTypeName fixed value differs, so each table type stays distinct within
            ''' one shared schema set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenFo = New DsProGenFo()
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
                ' Must match this class's name; renaming the class would need this string changed
                ' as well.
                attribute2.FixedValue = "SELDALIX_MstClient_GetSIDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' As in the other schema function, an existing schema under this namespace is
                ' compared byte by byte before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only candidates of equal serialized length go on to the byte scan.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 returns the type early and leaves xs
                                ' unchanged.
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
                ' Adds the DataSet schema when no existing candidate was accepted as a match.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_GetForceSellTransactionDataTable
            Inherits TypedTableBase(Of SELDALIX_GetForceSellTransactionRow)
            
            ''' <summary>
            ''' One DataColumn field per column of this table, each exposed through a read-only
            ''' Column property. They are set when the table is built and rebound by InitVars on the
            ''' restore path.
            ''' </summary>
            Private columnOP_PK_ID As DataColumn
            
            Private columnUW_order_no As DataColumn
            
            Private columnclient_code As DataColumn
            
            Private columnunit As DataColumn
            
            Private columnnav As DataColumn
            
            Private columnbranch As DataColumn
            
            Private columnnet_amount As DataColumn
            
            Private columngross_amount As DataColumn
            
            Private columnm_net_amount As DataColumn
            
            Private columnm_gross_amount As DataColumn
            
            Private columnsale_charge_amount As DataColumn
            
            Private columnsale_charge_rate As DataColumn
            
            Private columncurrency As DataColumn
            
            Private columncurrency_rate As DataColumn
            
            Private columnfund_id As DataColumn
            
            Private columntype As DataColumn
            
            Private columnstatus As DataColumn
            
            Private columnip_address As DataColumn
            
            ''' <summary>
            ''' Names the table and calls InitClass between BeginInit and EndInit, following the
            ''' same construction pattern as the Principal and SIFlag table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "SELDALIX_GetForceSellTransaction"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies name, case sensitivity, locale, namespace, prefix and minimum capacity from
            ''' an existing table in the same way as the other table class. No columns are built
            ''' here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' The locale is compared by name, so the source table's locale is copied only when
                ' its name differs from its DataSet's locale.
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
            ''' The deserialization path: the base constructor restores the columns, and InitVars
            ''' only rebinds the column fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the stored field, which stays Nothing until construction or InitVars has
            ''' bound it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OP_PK_IDColumn() As DataColumn
                Get
                    Return Me.columnOP_PK_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UW_order_noColumn() As DataColumn
                Get
                    Return Me.columnUW_order_no
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property client_codeColumn() As DataColumn
                Get
                    Return Me.columnclient_code
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property unitColumn() As DataColumn
                Get
                    Return Me.columnunit
                End Get
            End Property
            
            ''' <summary>
            ''' These typed events follow the same pattern as those of the other table: each carries
            ''' the typed row and the change action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetForceSellTransactionRowChanging As SELDALIX_GetForceSellTransactionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetForceSellTransactionRowChanged As SELDALIX_GetForceSellTransactionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetForceSellTransactionRowDeleting As SELDALIX_GetForceSellTransactionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetForceSellTransactionRowDeleted As SELDALIX_GetForceSellTransactionRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
