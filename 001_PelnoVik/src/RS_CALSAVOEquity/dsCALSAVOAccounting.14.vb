' Defines typed in-memory tables for the dsCALSAVOAccounting DataSet, here the
' LorvoVexFeeAccrualTrnHst table and the spWrapAccountForceSelling table, whose rows hold a fund
' code key, a currency code, a fee amount and an integer flag. Each table builds its typed rows
' through NewRowFromBuilder, re-raises the base DataTable row events as typed events, and offers
' typed add, find and remove helpers over the base Rows collection. Column fields are filled by
' InitClass when a table is built from nothing, or by InitVars when the columns already exist
' after cloning or deserialization, so a column added in one place must be mirrored in the other.
' GetTypedTableSchema supplies the XML schema type that stands for the table during serialization
' and adds the dataset schema to the caller's schema set when no equal copy is found there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexFeeAccrualTrnHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexFeeAccrualTrnHstRow)
            
            ''' <summary>
            ''' Returns a detached row carrying the table's columns and defaults; it is not in Rows
            ''' until it is added, so callers fill its fields and then add it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexFeeAccrualTrnHstRow() As LorvoVexFeeAccrualTrnHstRow
                Return CType(Me.NewRow,LorvoVexFeeAccrualTrnHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow goes through this builder, which is why the casts to the typed row in
                ' NewLorvoVexFeeAccrualTrnHstRow always succeed.
                Return New LorvoVexFeeAccrualTrnHstRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable; keep it in step with the class
            ''' built by NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexFeeAccrualTrnHstRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, then the typed event is raised only when at least one
            ''' handler is attached; casting e.Row holds because every row is built by
            ''' NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.LorvoVexFeeAccrualTrnHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualTrnHstRowChanged(Me, New LorvoVexFeeAccrualTrnHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTrnHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged, for the event raised before a change is applied to the
            ''' row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexFeeAccrualTrnHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualTrnHstRowChanging(Me, New LorvoVexFeeAccrualTrnHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTrnHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after the row has been marked Deleted, so a handler can no longer read the
            ''' row's current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexFeeAccrualTrnHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualTrnHstRowDeleted(Me, New LorvoVexFeeAccrualTrnHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTrnHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the row is marked Deleted, while its values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexFeeAccrualTrnHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualTrnHstRowDeleting(Me, New LorvoVexFeeAccrualTrnHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTrnHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove drops the row from the collection outright instead of marking it
            ''' Deleted, so no pending delete is left behind; the row's Delete method is the way to
            ''' keep one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexFeeAccrualTrnHstRow(ByVal row As LorvoVexFeeAccrualTrnHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the schema type that stands for this table in XML: a sequence that allows any
            ''' number of elements from the XML Schema namespace followed by one element from the
            ''' diffgram namespace, plus fixed namespace and tableTypeName attributes. As a side
            ''' effect it puts the dataset's own schema into xs unless an equal copy is already
            ''' there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue makes this part optional
                ' and unbounded, the XSD form of maxOccurs unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram part is required, and MaxOccurs keeps its default of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed values tie the XML to this dataset's namespace and to this table's
                ' type name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexFeeAccrualTrnHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate check is needed only when xs already holds schemas for the same
                ' target namespace; otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1, and each candidate with the
                        ' same namespace is written into s2, so the two can be compared as bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate so that bytes left over from a
                            ' longer, earlier schema do not skew the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first as a cheap filter; candidates of a
                            ' different size are never compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together until s1 runs out or a pair of
                                ' bytes differs. Example: two 120-byte streams that first differ
                                ' at the 40th byte leave s1.Position at 40, short of 120, so the
                                ' next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so type is returned
                                ' without adding the schema a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed in Finally so they are released even when Write
                        ' or the enumeration throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for that namespace, or when none of its schemas
                ' for that namespace matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spWrapAccountForceSellingDataTable
            Inherits Global.System.Data.TypedTableBase(Of spWrapAccountForceSellingRow)
            
            ''' <summary>
            ''' Column fields are cached so the typed properties can return columns without a name
            ''' lookup; InitClass or InitVars sets them, and they must be set again whenever the
            ''' table's columns are replaced.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnFundCurrency As Global.System.Data.DataColumn
            
            Private columnWrapFee As Global.System.Data.DataColumn
            
            Private columnSuccessFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' InitClass runs between BeginInit and EndInit, so the columns and the primary-key
            ''' constraint are set up as one initialisation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spWrapAccountForceSelling"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies a source table's settings, overriding the dataset-level value only where the
            ''' source differs from its own dataset; table.DataSet is read here, so the source table
            ''' must belong to a DataSet. This constructor copies no columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names rather than as objects.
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
            ''' Serialization path: the base constructor restores the table from info, and InitVars
            ''' then binds the column fields to the restored columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WrapFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWrapFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SuccessFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSuccessFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps Count out of designer property lists; the value is
            ''' Rows.Count.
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
            ''' Indexes Rows by position, from 0 to Count - 1; the cast holds because every row is
            ''' built by NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spWrapAccountForceSellingRow
                Get
                    Return CType(Me.Rows(index),spWrapAccountForceSellingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, raised from the On... overrides below
            ''' after the base handlers have run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spWrapAccountForceSellingRowChanging As spWrapAccountForceSellingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spWrapAccountForceSellingRowChanged As spWrapAccountForceSellingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spWrapAccountForceSellingRowDeleting As spWrapAccountForceSellingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spWrapAccountForceSellingRowDeleted As spWrapAccountForceSellingRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made by NewspWrapAccountForceSellingRow; Rows.Add rejects a row whose
            ''' qFundCode is already present or empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspWrapAccountForceSellingRow(ByVal row As spWrapAccountForceSellingRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are placed by position in the order in which InitClass adds the columns, so
            ''' reordering the columns there would shift them. Example: ("F1", "EUR", 1.5D, 1) sets
            ''' qFundCode to F1, FundCurrency to EUR, WrapFee to 1.5 and SuccessFlag to 1. A code
            ''' longer than 15 characters, or one already in the table, makes the call fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspWrapAccountForceSellingRow(ByVal qFundCode As String, ByVal FundCurrency As String, ByVal WrapFee As Decimal, ByVal SuccessFlag As Integer) As spWrapAccountForceSellingRow
                Dim rowspWrapAccountForceSellingRow As spWrapAccountForceSellingRow = CType(Me.NewRow,spWrapAccountForceSellingRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, FundCurrency, WrapFee, SuccessFlag}
                rowspWrapAccountForceSellingRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspWrapAccountForceSellingRow)
                Return rowspWrapAccountForceSellingRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches by the primary key, which InitClass sets to qFundCode through
            ''' Constraint1, and returns Nothing when no row has that code; matching follows the
            ''' table's CaseSensitive setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCode(ByVal qFundCode As String) As spWrapAccountForceSellingRow
                Return CType(Me.Rows.Find(New Object() {qFundCode}),spWrapAccountForceSellingRow)
            End Function
            
            ''' <summary>
            ''' The base Clone gets its new instance from CreateInstance and copies the schema
            ''' without rows; InitVars then points the copy's column fields at the copy's own
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spWrapAccountForceSellingDataTable = CType(MyBase.Clone,spWrapAccountForceSellingDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base DataTable operations that make a new table, such as Clone, produce this
            ''' typed class instead of a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spWrapAccountForceSellingDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name and leaves the field Nothing when a name is missing, so
            ''' these names must match the ones used in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnWrapFee = MyBase.Columns("WrapFee")
                Me.columnSuccessFlag = MyBase.Columns("SuccessFlag")
            End Sub
            
            ''' <summary>
            ''' Columns are added in the order that the positional ItemArray in
            ''' AddspWrapAccountForceSellingRow relies on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnWrapFee = New Global.System.Data.DataColumn("WrapFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapFee)
                Me.columnSuccessFlag = New Global.System.Data.DataColumn("SuccessFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSuccessFlag)
                ' The final true makes qFundCode the primary key, which FindByqFundCode depends
                ' on; AllowDBNull and Unique below state the same rules on the column itself.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode}, true))
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.Unique = true
                ' MaxLength limits only these string columns, to 15 characters for the fund code
                ' and 3 for the currency; a longer value is rejected when it is assigned.
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundCurrency.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with the table's defaults; it joins Rows only once it
            ''' is passed to AddspWrapAccountForceSellingRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspWrapAccountForceSellingRow() As spWrapAccountForceSellingRow
                Return CType(Me.NewRow,spWrapAccountForceSellingRow)
            End Function
            
            ''' <summary>
            ''' Every row this table creates passes through here, which keeps the casts in Item,
            ''' FindByqFundCode and the add methods valid.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spWrapAccountForceSellingRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spWrapAccountForceSellingRow)
            End Function
            
            ''' <summary>
            ''' Same pattern as the first table: the base handler runs, then the typed event is
            ''' raised only when a handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spWrapAccountForceSellingRowChangedEvent) Is Nothing) Then
                    RaiseEvent spWrapAccountForceSellingRowChanged(Me, New spWrapAccountForceSellingRowChangeEvent(CType(e.Row,spWrapAccountForceSellingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spWrapAccountForceSellingRowChangingEvent) Is Nothing) Then
                    RaiseEvent spWrapAccountForceSellingRowChanging(Me, New spWrapAccountForceSellingRowChangeEvent(CType(e.Row,spWrapAccountForceSellingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after the row is marked Deleted, when its current values can no longer be
            ''' read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spWrapAccountForceSellingRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spWrapAccountForceSellingRowDeleted(Me, New spWrapAccountForceSellingRowChangeEvent(CType(e.Row,spWrapAccountForceSellingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the row is marked Deleted, while its values are still readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spWrapAccountForceSellingRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spWrapAccountForceSellingRowDeleting(Me, New spWrapAccountForceSellingRowChangeEvent(CType(e.Row,spWrapAccountForceSellingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row outright instead of marking it Deleted, so nothing is left pending
            ''' for the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespWrapAccountForceSellingRow(ByVal row As spWrapAccountForceSellingRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
