' Defines two typed DataTable classes nested in the DsProUTFFo DataSet. Each one exposes the base
' table's rows through its own row class and re-raises the base row events as typed events. The
' base table builds every row through NewRowFromBuilder, so the Add, New and indexer members can
' safely cast what NewRow or Rows returns. Neither table's InitClass adds any columns. The schema
' provider method builds an XML complex type that describes a table and adds the dataset's schema
' to the caller's schema set unless its byte comparison finds a match there. Clone and the
' serialization constructor both call InitVars after the base has rebuilt the table.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits DataSet

    Partial Public Class sp_CheckUTFFOPosDataTable
        Inherits TypedTableBase(Of sp_CheckUTFFOPosRow)

        ''' <summary>
        ''' Typed event raised from OnRowDeleting after the base DataTable has raised its own
        ''' RowDeleting, so untyped handlers always run first.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event sp_CheckUTFFOPosRowDeleting As sp_CheckUTFFOPosRowChangeEventHandler

        ''' <summary>
        ''' Typed event raised from OnRowDeleted after the base RowDeleted event, carrying the same
        ''' row and action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event sp_CheckUTFFOPosRowDeleted As sp_CheckUTFFOPosRowChangeEventHandler

        ''' <summary>
        ''' Appends a row that is already built; the row must come from this table's NewRow, because
        ''' the base collection rejects a row owned by another table or one already added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Sub Addsp_CheckUTFFOPosRow(ByVal row As sp_CheckUTFFOPosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and appends a row in one call, returning the attached row so the caller
        ''' can keep editing it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Function Addsp_CheckUTFFOPosRow() As sp_CheckUTFFOPosRow
            Dim rowsp_CheckUTFFOPosRow As sp_CheckUTFFOPosRow = CType(Me.NewRow, sp_CheckUTFFOPosRow)
            ' The value array is empty, which matches the empty InitClass, so no column values are
            ' supplied.
            Dim columnValuesArray() As Object = New Object() {}
            ' Assigning an empty ItemArray writes no values and leaves the row holding whatever
            ' NewRow gave it.
            rowsp_CheckUTFFOPosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_CheckUTFFOPosRow)
            Return rowsp_CheckUTFFOPosRow
        End Function

        ''' <summary>
        ''' Returns a copy of the schema with no rows; the base Clone builds the copy through
        ''' CreateInstance, so the cast to this type holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As DataTable
            Dim cln As sp_CheckUTFFOPosDataTable = CType(MyBase.Clone, sp_CheckUTFFOPosDataTable)
            ' Rebinds the copy's column fields to its own columns instead of leaving them on the
            ' source table.
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As DataTable
            ' Called by the base DataTable whenever it needs a fresh instance of this exact type,
            ' for example while cloning or copying.
            Return New sp_CheckUTFFOPosDataTable()
        End Function

        ''' <summary>
        ''' Binds column fields to the columns now in the table; it has nothing to bind because no
        ''' columns are defined.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
        End Sub

        ''' <summary>
        ''' Called only from a constructor between BeginInit and EndInit to define the table's
        ''' columns, and none are added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
        End Sub

        ''' <summary>
        ''' Returns a detached row that has this table's schema; the caller must still add it with
        ''' Addsp_CheckUTFFOPosRow before it becomes part of Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function Newsp_CheckUTFFOPosRow() As sp_CheckUTFFOPosRow
            ' The cast succeeds because NewRow builds the row through NewRowFromBuilder.
            Return CType(Me.NewRow, sp_CheckUTFFOPosRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The hook the base class uses to build every row, which is why every row in this
            ' table is an sp_CheckUTFFOPosRow.
            Return New sp_CheckUTFFOPosRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class to use when it creates row arrays for Select
            ' and similar calls.
            Return GetType(sp_CheckUTFFOPosRow)
        End Function

        ''' <summary>
        ''' Runs after a row has been added, changed or committed; the base event fires first, and
        ''' then the typed event fires with the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The backing delegate is Nothing when no handler is attached, so the typed event args
            ' are only allocated when someone is listening.
            If (Not (Me.sp_CheckUTFFOPosRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_CheckUTFFOPosRowChanged(Me, New sp_CheckUTFFOPosRowChangeEvent(CType(e.Row, sp_CheckUTFFOPosRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Base handlers run before the typed Changing handlers, so an exception thrown in
            ' either one cancels the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_CheckUTFFOPosRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_CheckUTFFOPosRowChanging(Me, New sp_CheckUTFFOPosRowChangeEvent(CType(e.Row, sp_CheckUTFFOPosRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Fires after a row has been marked deleted; the row's current values are no longer
            ' readable, only its original version.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_CheckUTFFOPosRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_CheckUTFFOPosRowDeleted(Me, New sp_CheckUTFFOPosRowChangeEvent(CType(e.Row, sp_CheckUTFFOPosRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fires before the delete takes effect, so a handler can still read the row's current
            ' values or throw to cancel.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_CheckUTFFOPosRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_CheckUTFFOPosRowDeleting(Me, New sp_CheckUTFFOPosRowChangeEvent(CType(e.Row, sp_CheckUTFFOPosRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Removes the row from the collection entirely instead of marking it deleted, so no
        ''' Deleted row state is left behind for an update to send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub Removesp_CheckUTFFOPosRow(ByVal row As sp_CheckUTFFOPosRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Schema provider named in the class attribute; XML serialization calls it to describe
        ''' this table and to make sure the dataset's schema is present in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType

            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProUTFFo = New DsProUTFFo()
            ' First wildcard admits an inline XML Schema element, optional and repeatable,
            ' validated only where a matching schema is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' In the schema object model, Decimal.MaxValue stands for an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard is one required element in the DataSet diffgram namespace, which
            ' carries the row data.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attribute that ties the serialized table to the dataset's namespace.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' Fixed attribute that names the table class, so a reader can tell which typed table
            ' the element describes.
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_CheckUTFFOPosDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole dataset schema is what gets registered, not just this table's part of it.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas for that target namespace do we compare bytes, so
            ' the same schema is not added twice when several tables ask.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1; each candidate reuses s2, which
                    ' is cleared first.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Differing lengths rule a candidate out without reading it; for example,
                        ' 4,210 bytes against 4,198 goes straight to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Advances both streams in step while bytes agree, stopping at the end
                            ' of s1 or just past the first pair that differs.
                            Do While ((s1.Position <> s1.Length) AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Treats reaching the end of s1 as a match and returns without adding,
                            ' leaving xs unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The streams are closed whether the method returns a match, finishes the loop
                    ' or throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no candidate matched or the namespace was absent from xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class spGenIncomeDistributionDataTable
        Inherits TypedTableBase(Of spGenIncomeDistributionRow)

        ''' <summary>
        ''' Sets the table name and defines its columns inside BeginInit and EndInit, so constraints
        ''' and expressions are only applied once the definition is complete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "spGenIncomeDistribution"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an untyped table, but not its columns or rows;
        ''' table.DataSet must not be Nothing, because each comparison reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' A setting is copied only where it overrides the dataset, so a table that inherits it
            ' keeps following its DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two equal cultures held as separate objects
            ' still count as the same.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no dataset-level value to inherit, so they are
            ' always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Same value as Rows.Count, including rows marked deleted, and hidden from designer
        ''' property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position and casts the result; an index outside 0 to Count - 1 throws
        ''' from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGenIncomeDistributionRow
            Get
                Return CType(Me.Rows(index), spGenIncomeDistributionRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterpart of RowChanging, raised from OnRowChanging after the base event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event spGenIncomeDistributionRowChanging As spGenIncomeDistributionRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event spGenIncomeDistributionRowChanged As spGenIncomeDistributionRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event spGenIncomeDistributionRowDeleting As spGenIncomeDistributionRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event spGenIncomeDistributionRowDeleted As spGenIncomeDistributionRowChangeEventHandler

        ''' <summary>
        ''' The row must have been created by this table and not yet added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Sub AddspGenIncomeDistributionRow(ByVal row As spGenIncomeDistributionRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and appends a row in one step; because there are no columns, the row has
        ''' no values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Function AddspGenIncomeDistributionRow() As spGenIncomeDistributionRow
            Dim rowspGenIncomeDistributionRow As spGenIncomeDistributionRow = CType(Me.NewRow, spGenIncomeDistributionRow)
            ' An empty value array leaves every column of the new row as NewRow set it.
            Dim columnValuesArray() As Object = New Object() {}
            rowspGenIncomeDistributionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGenIncomeDistributionRow)
            Return rowspGenIncomeDistributionRow
        End Function

        ''' <summary>
        ''' The base Clone creates the copy through CreateInstance, which is what makes this cast
        ''' valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As DataTable
            Dim cln As spGenIncomeDistributionDataTable = CType(MyBase.Clone, spGenIncomeDistributionDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets base operations such as Clone and Copy produce this typed class instead of a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As DataTable
            Return New spGenIncomeDistributionDataTable()
        End Function

        ''' <summary>
        ''' No column fields to bind, so both Clone and the serialization constructor call it
        ''' without effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
        End Sub

        ''' <summary>
        ''' Adds no columns, so a new table of this type starts with an empty schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
        End Sub

        ''' <summary>
        ''' Returns a detached row; call AddspGenIncomeDistributionRow to attach it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function NewspGenIncomeDistributionRow() As spGenIncomeDistributionRow
            Return CType(Me.NewRow, spGenIncomeDistributionRow)
        End Function

        ''' <summary>
        ''' Every row the base table creates goes through here, so casts to
        ''' spGenIncomeDistributionRow elsewhere hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New spGenIncomeDistributionRow(builder)
        End Function

        ''' <summary>
        ''' Used by the base class when it needs arrays of the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(spGenIncomeDistributionRow)
        End Function

        ''' <summary>
        ''' Raises the typed Changed event after the base event, only when a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spGenIncomeDistributionRowChangedEvent) Is Nothing) Then
                RaiseEvent spGenIncomeDistributionRowChanged(Me, New spGenIncomeDistributionRowChangeEvent(CType(e.Row, spGenIncomeDistributionRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' A handler that throws here stops the pending change, because the base raises this before
        ''' applying it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGenIncomeDistributionRowChangingEvent) Is Nothing) Then
                RaiseEvent spGenIncomeDistributionRowChanging(Me, New spGenIncomeDistributionRowChangeEvent(CType(e.Row, spGenIncomeDistributionRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after the row state has become Deleted, so only original values remain readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGenIncomeDistributionRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGenIncomeDistributionRowDeleted(Me, New spGenIncomeDistributionRowChangeEvent(CType(e.Row, spGenIncomeDistributionRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised while the row is still readable, before the delete is applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Skips building the typed args when nobody has subscribed.
            If (Not (Me.spGenIncomeDistributionRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGenIncomeDistributionRowDeleting(Me, New spGenIncomeDistributionRowChangeEvent(CType(e.Row, spGenIncomeDistributionRow), e.Action))
            End If
        End Sub


    End Class

End Class
End Namespace
