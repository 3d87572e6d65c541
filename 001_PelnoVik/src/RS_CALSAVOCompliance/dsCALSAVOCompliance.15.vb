' Continues the typed DataSet dsCALSAVOCompliance with the end of the AML_CompositeRuleDataTable
' class and all of AML_CompositeRuleDetailDataTable, a six-column table keyed on the combination
' of CompositeRuleCode, qProductGroup and qBreachCode. A new detail table gets its name first,
' then InitClass builds the columns and key constraint between BeginInit and EndInit. The
' serialization constructor and Clone do not build columns; they call InitVars to rebind the
' cached column fields by name. Row-change hooks pass each base event on as a typed event carrying
' the same row and action. GetTypedTableSchema serves XML serialization by returning a wrapper
' schema type and adding the dataset schema to the caller's set unless an identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_CALSAVOCompliance
    
    Partial Public Class dsCALSAVOCompliance
        Inherits DataSet
        
        Partial Public Class AML_CompositeRuleDataTable
            Inherits TypedTableBase(Of AML_CompositeRuleRow)
            
            ''' <summary>
            ''' Runs the base deleting logic first, then raises the typed deleting event with the
            ''' row cast to AML_CompositeRuleRow and the original action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent AML_CompositeRuleRowDeleting(Me, New AML_CompositeRuleRowChangeEvent(CType(e.Row,AML_CompositeRuleRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' DataRowCollection.Remove takes the row out of the collection entirely instead of
            ''' marking it deleted, so the row will not appear as a pending deletion when changes
            ''' are saved.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveAML_CompositeRuleRow(ByVal row As AML_CompositeRuleRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes the table for XML serialization as a sequence of two wildcard elements
            ''' plus two fixed attributes, and makes sure the dataset's own schema is in xs as a
            ''' side effect; the returned type is the same whichever path is taken.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                ' The first wildcard accepts XML Schema elements from zero up to an unbounded
                ' number of times, with Decimal.MaxValue standing for unbounded; Lax means content
                ' is validated only where a declaration is found.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard takes diffgram content and must occur at least once;
                ' MaxOccurs keeps its default of one.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values: the first is the dataset namespace, the
                ' second is the table type name. A reader can use them to find the right schema
                ' and table class.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "AML_CompositeRuleDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' dsSchema comes from the fresh dataset created above, not from this table
                ' instance, so it always reflects the full dataset definition.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds a schema for the same target namespace is a duplicate
                ' check needed; otherwise control falls straight through to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1; each candidate is written
                        ' into s2, which SetLength(0) empties before every write so earlier
                        ' candidates leave no bytes behind.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first rejects most non-matching candidates before
                            ' any byte is read.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test and stop at the first
                                ' mismatch or at the end of s1. With two 100-byte schemas
                                ' differing at byte index 40, the loop ends with s1.Position at
                                ' 41, which is not 100, so that candidate is rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered and returning here avoids adding it
                                ' a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on the early return, on
                        ' normal loop exit and on any exception from writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema shares the namespace, or when none of those that do is
                ' byte-identical; in both cases the dataset schema is added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class AML_CompositeRuleDetailDataTable
            Inherits System.Data.TypedTableBase(Of AML_CompositeRuleDetailRow)
            
            ''' <summary>
            ''' Cached column references, filled by InitClass for a new table or by InitVars when
            ''' the columns already exist; the public *Column properties return these fields.
            ''' </summary>
            Private columnCompositeRuleCode As DataColumn
            
            Private columnqProductGroup As DataColumn
            
            Private columnqBreachCode As DataColumn
            
            Private columnConditionGroup As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' The table name is set before InitClass so the columns and constraint are created on
            ''' a table that is already named, and BeginInit/EndInit bracket that setup.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "AML_CompositeRuleDetail"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but creates no columns and does
            ''' not call InitVars, so the column fields stay Nothing here. table.DataSet is
            ''' dereferenced, so the source table must belong to a DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset's value; otherwise this table is left to take the value
                ' from the dataset it joins.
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
                ' Prefix and MinimumCapacity are copied unconditionally because the dataset has no
                ' value for this table to fall back on.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the columns from the serialized data, so InitVars only
            ''' has to look them up by name instead of creating them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the field cached by InitClass or InitVars, so it is
            ''' Nothing if neither has run for this instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CompositeRuleCodeColumn() As DataColumn
                Get
                    Return Me.columnCompositeRuleCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductGroupColumn() As DataColumn
                Get
                    Return Me.columnqProductGroup
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBreachCodeColumn() As DataColumn
                Get
                    Return Me.columnqBreachCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ConditionGroupColumn() As DataColumn
                Get
                    Return Me.columnConditionGroup
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Returns Rows.Count, which includes rows marked deleted but not yet accepted;
            ''' Browsable(false) hides it from property grids.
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
            ''' Rows throws for an index outside the row range, and the cast holds because
            ''' NewRowFromBuilder makes every row of this table an AML_CompositeRuleDetailRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As AML_CompositeRuleDetailRow
                Get
                    Return CType(Me.Rows(index),AML_CompositeRuleDetailRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events are raised by the On* overrides below, always after the base
            ''' class has handled the matching untyped event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_CompositeRuleDetailRowChanging As AML_CompositeRuleDetailRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_CompositeRuleDetailRowChanged As AML_CompositeRuleDetailRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_CompositeRuleDetailRowDeleting As AML_CompositeRuleDetailRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_CompositeRuleDetailRowDeleted As AML_CompositeRuleDetailRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add rejects a row that belongs to another table and throws when the row breaks
            ''' Constraint1 or leaves a non-null column empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddAML_CompositeRuleDetailRow(ByVal row As AML_CompositeRuleDetailRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds the values in the column order set by InitClass, slots 0 to 5. Slot 0,
            ''' CompositeRuleCode, is copied from the parent row's first column, so the key value is
            ''' copied rather than linked. For a parent whose first column holds "CR01", with "PG"
            ''' and "B1", the new key is ("CR01", "PG", "B1"); adding that triple a second time
            ''' throws a ConstraintException. When the parent is Nothing, slot 0 is left as Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddAML_CompositeRuleDetailRow(ByVal parentAML_CompositeRuleRowByFK_AML_CompositeRuleDetail_CompositeRule As AML_CompositeRuleRow, ByVal qProductGroup As String, ByVal qBreachCode As String, ByVal ConditionGroup As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As AML_CompositeRuleDetailRow
                Dim rowAML_CompositeRuleDetailRow As AML_CompositeRuleDetailRow = CType(Me.NewRow,AML_CompositeRuleDetailRow)
                Dim columnValuesArray() As Object = New Object() {Nothing, qProductGroup, qBreachCode, ConditionGroup, KeyInDate, KeyInBy}
                If (Not (parentAML_CompositeRuleRowByFK_AML_CompositeRuleDetail_CompositeRule) Is Nothing) Then
                    columnValuesArray(0) = parentAML_CompositeRuleRowByFK_AML_CompositeRuleDetail_CompositeRule(0)
                End If
                rowAML_CompositeRuleDetailRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowAML_CompositeRuleDetailRow)
                Return rowAML_CompositeRuleDetailRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches on the primary key set up in InitClass, so the three values must
            ''' follow the key column order; the result is Nothing when no row matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByCompositeRuleCodeqProductGroupqBreachCode(ByVal CompositeRuleCode As String, ByVal qProductGroup As String, ByVal qBreachCode As String) As AML_CompositeRuleDetailRow
                Return CType(Me.Rows.Find(New Object() {CompositeRuleCode, qProductGroup, qBreachCode}),AML_CompositeRuleDetailRow)
            End Function
            
            ''' <summary>
            ''' After the base clone, InitVars rebinds the cached fields by name so the typed
            ''' properties return the clone's own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As AML_CompositeRuleDetailDataTable = CType(MyBase.Clone,AML_CompositeRuleDetailDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Gives the base DataTable a way to create this typed class when it clones or copies
            ''' the table, so the result is not a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New AML_CompositeRuleDetailDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by the exact name used in InitClass; a name not found leaves
            ''' the field Nothing, so the two methods must keep the same names.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnCompositeRuleCode = MyBase.Columns("CompositeRuleCode")
                Me.columnqProductGroup = MyBase.Columns("qProductGroup")
                Me.columnqBreachCode = MyBase.Columns("qBreachCode")
                Me.columnConditionGroup = MyBase.Columns("ConditionGroup")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Columns are added in the order that AddAML_CompositeRuleDetailRow relies on for its
            ''' value array, so reordering them here breaks that method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnCompositeRuleCode = New DataColumn("CompositeRuleCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCompositeRuleCode)
                Me.columnqProductGroup = New DataColumn("qProductGroup", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductGroup)
                Me.columnqBreachCode = New DataColumn("qBreachCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBreachCode)
                Me.columnConditionGroup = New DataColumn("ConditionGroup", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnConditionGroup)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The true argument makes Constraint1 the primary key as well as unique, so the
                ' three-column combination must be distinct for each row and is what Find searches
                ' on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCompositeRuleCode, Me.columnqProductGroup, Me.columnqBreachCode}, true))
                ' Every column rejects null, so a row added without all six values fails on Add.
                Me.columnCompositeRuleCode.AllowDBNull = false
                ' Each string column accepts at most 50 characters; assigning a longer value
                ' throws an ArgumentException.
                Me.columnCompositeRuleCode.MaxLength = 50
                Me.columnqProductGroup.AllowDBNull = false
                Me.columnqProductGroup.MaxLength = 50
                Me.columnqBreachCode.AllowDBNull = false
                Me.columnqBreachCode.MaxLength = 50
                Me.columnConditionGroup.AllowDBNull = false
                Me.columnConditionGroup.MaxLength = 50
                ' KeyInDate is a Date column, so it is given no MaxLength and only disallows null.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row carrying this table's columns; it is not in Rows until
            ''' passed to AddAML_CompositeRuleDetailRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewAML_CompositeRuleDetailRow() As AML_CompositeRuleDetailRow
                Return CType(Me.NewRow,AML_CompositeRuleDetailRow)
            End Function
            
            ''' <summary>
            ''' Every row built through NewRow passes through here, which is why the typed casts in
            ''' this class succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AML_CompositeRuleDetailRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, matching the type created in
            ''' NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(AML_CompositeRuleDetailRow)
            End Function
            
            ''' <summary>
            ''' Base handling comes first; the typed event then repeats the same row and action for
            ''' subscribers of this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent AML_CompositeRuleDetailRowChanged(Me, New AML_CompositeRuleDetailRowChangeEvent(CType(e.Row,AML_CompositeRuleDetailRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent AML_CompositeRuleDetailRowChanging(Me, New AML_CompositeRuleDetailRowChangeEvent(CType(e.Row,AML_CompositeRuleDetailRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent AML_CompositeRuleDetailRowDeleted(Me, New AML_CompositeRuleDetailRowChangeEvent(CType(e.Row,AML_CompositeRuleDetailRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent AML_CompositeRuleDetailRowDeleting(Me, New AML_CompositeRuleDetailRowChangeEvent(CType(e.Row,AML_CompositeRuleDetailRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Removes the row from Rows outright rather than marking it deleted, so the removal is
            ''' not kept as a change to save.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveAML_CompositeRuleDetailRow(ByVal row As AML_CompositeRuleDetailRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
