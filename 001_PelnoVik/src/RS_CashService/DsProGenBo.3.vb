' Defines the columns, key and row behaviour of two typed tables nested in the DsProGenBo DataSet.
' In the first table, InitClass builds 24 typed columns, makes TBDate plus GLCode the primary key
' and sets which columns accept DBNull and how long their strings may be. Its row-factory
' overrides make NewRow return the typed row class, and its change and delete overrides pass base
' events on as typed events. GetTypedTableSchema describes the table for XML serialization and
' registers the DataSet schema once per schema set. The second table holds only ShortGL, and
' InitVars rebinds that column field after cloning or deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_CashService
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class v_LorvoVexDailyTBMstDataTable
            Inherits Global.System.Data.TypedTableBase(Of v_LorvoVexDailyTBMstRow)
            
            ''' <summary>
            ''' Each column field below is assigned once in InitClass, in the same order as the
            ''' columns are added, and the table's column accessors read these fields.
            ''' </summary>
            Private columnTBDate As Global.System.Data.DataColumn
            
            Private columnGLCode As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnShortGL As Global.System.Data.DataColumn
            
            Private columnDebitAmt As Global.System.Data.DataColumn
            
            Private columnCreditAmt As Global.System.Data.DataColumn
            
            Private columnSumDRCR As Global.System.Data.DataColumn
            
            Private columnqRptGrpID As Global.System.Data.DataColumn
            
            Private columnRptGrpDesc As Global.System.Data.DataColumn
            
            Private columnqRptGrp1ID As Global.System.Data.DataColumn
            
            Private columnRptGrp1Desc As Global.System.Data.DataColumn
            
            Private columnqRptGrp2ID As Global.System.Data.DataColumn
            
            Private columnRptGrp2Desc As Global.System.Data.DataColumn
            
            Private columnTBType As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnValuationGL As Global.System.Data.DataColumn
            
            Private columnUTFlag As Global.System.Data.DataColumn
            
            Private columnFundCurrency As Global.System.Data.DataColumn
            
            Private columnqManagerCode As Global.System.Data.DataColumn
            
            Private columnFundDesc As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnNAV As Global.System.Data.DataColumn
            
            Private columnCashFlag As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, so their ordinals follow it and any ItemArray
                ' built for this table must list its values in this order; every column maps to an
                ' XML element.
                Me.columnTBDate = New Global.System.Data.DataColumn("TBDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnShortGL = New Global.System.Data.DataColumn("ShortGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShortGL)
                Me.columnDebitAmt = New Global.System.Data.DataColumn("DebitAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAmt)
                Me.columnCreditAmt = New Global.System.Data.DataColumn("CreditAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAmt)
                Me.columnSumDRCR = New Global.System.Data.DataColumn("SumDRCR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSumDRCR)
                Me.columnqRptGrpID = New Global.System.Data.DataColumn("qRptGrpID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrpID)
                Me.columnRptGrpDesc = New Global.System.Data.DataColumn("RptGrpDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptGrpDesc)
                Me.columnqRptGrp1ID = New Global.System.Data.DataColumn("qRptGrp1ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrp1ID)
                Me.columnRptGrp1Desc = New Global.System.Data.DataColumn("RptGrp1Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptGrp1Desc)
                Me.columnqRptGrp2ID = New Global.System.Data.DataColumn("qRptGrp2ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrp2ID)
                Me.columnRptGrp2Desc = New Global.System.Data.DataColumn("RptGrp2Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptGrp2Desc)
                Me.columnTBType = New Global.System.Data.DataColumn("TBType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBType)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnValuationGL = New Global.System.Data.DataColumn("ValuationGL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValuationGL)
                Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFlag)
                Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnqManagerCode = New Global.System.Data.DataColumn("qManagerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqManagerCode)
                Me.columnFundDesc = New Global.System.Data.DataColumn("FundDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundDesc)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAV)
                Me.columnCashFlag = New Global.System.Data.DataColumn("CashFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashFlag)
                ' The final True makes this composite constraint the table's primary key, so a
                ' pair is unique only as a whole: a second row with the same TBDate and GLCode
                ' raises ConstraintException when added, while the same GLCode on another date is
                ' accepted.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTBDate, Me.columnGLCode}, true))
                ' From here the required columns are set: adding or ending an edit on a row with
                ' DBNull in one of them raises NoNullAllowedException.
                Me.columnTBDate.AllowDBNull = false
                Me.columnGLCode.AllowDBNull = false
                ' A MaxLength rejects longer strings when they are assigned; with a limit of 3 on
                ' qCurrencyCode, a four-character value fails.
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnShortGL.AllowDBNull = false
                Me.columnShortGL.MaxLength = 6
                ' Both amounts must be present on every row, while SumDRCR is left nullable.
                Me.columnDebitAmt.AllowDBNull = false
                Me.columnCreditAmt.AllowDBNull = false
                ' SumDRCR is marked read-only and given no expression here, so row code must not
                ' assign it; its values have to arrive through loading rather than edits.
                Me.columnSumDRCR.ReadOnly = true
                Me.columnqRptGrpID.AllowDBNull = false
                Me.columnqRptGrpID.MaxLength = 10
                Me.columnRptGrpDesc.AllowDBNull = false
                Me.columnRptGrpDesc.MaxLength = 50
                Me.columnqRptGrp1ID.AllowDBNull = false
                Me.columnqRptGrp1ID.MaxLength = 10
                Me.columnRptGrp1Desc.AllowDBNull = false
                Me.columnRptGrp1Desc.MaxLength = 150
                Me.columnqRptGrp2ID.AllowDBNull = false
                Me.columnqRptGrp2ID.MaxLength = 10
                Me.columnRptGrp2Desc.AllowDBNull = false
                Me.columnRptGrp2Desc.MaxLength = 50
                Me.columnTBType.AllowDBNull = false
                Me.columnTBType.MaxLength = 3
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                ' ValuationGL is required, but UTFlag above it never gets AllowDBNull set to
                ' False, so it may hold DBNull.
                Me.columnValuationGL.AllowDBNull = false
                ' FundCurrency, qManagerCode, FundDesc and FundName only get length limits, so
                ' they, like NAV, accept DBNull.
                Me.columnFundCurrency.MaxLength = 3
                Me.columnqManagerCode.MaxLength = 15
                Me.columnFundDesc.MaxLength = 350
                Me.columnFundName.MaxLength = 350
                ' CashFlag is required even though UTFlag, the other Short column, is not.
                Me.columnCashFlag.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row built through NewRowFromBuilder; it joins the table
            ''' only when passed to Rows.Add or the typed add method.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newv_LorvoVexDailyTBMstRow() As v_LorvoVexDailyTBMstRow
                ' The cast holds because NewRowFromBuilder below always builds a
                ' v_LorvoVexDailyTBMstRow.
                Return CType(Me.NewRow,v_LorvoVexDailyTBMstRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this for each new row, so every row of this table is the typed
            ''' wrapper class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New v_LorvoVexDailyTBMstRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type to use when it creates typed row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(v_LorvoVexDailyTBMstRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first so the untyped RowChanged event fires before the typed one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden backing delegate is Nothing while no handler is attached; checking it
                ' avoids building typed event args nobody would receive.
                If (Not (Me.v_LorvoVexDailyTBMstRowChangedEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexDailyTBMstRowChanged(Me, New v_LorvoVexDailyTBMstRowChangeEvent(CType(e.Row,v_LorvoVexDailyTBMstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged, but raised before a change is committed, so handlers
            ''' see the pending action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.v_LorvoVexDailyTBMstRowChangingEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexDailyTBMstRowChanging(Me, New v_LorvoVexDailyTBMstRowChangeEvent(CType(e.Row,v_LorvoVexDailyTBMstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row has been marked deleted; the row passed on is the same object,
            ''' now in the Deleted state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.v_LorvoVexDailyTBMstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexDailyTBMstRowDeleted(Me, New v_LorvoVexDailyTBMstRowChangeEvent(CType(e.Row,v_LorvoVexDailyTBMstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while the row still holds its current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.v_LorvoVexDailyTBMstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexDailyTBMstRowDeleting(Me, New v_LorvoVexDailyTBMstRowChangeEvent(CType(e.Row,v_LorvoVexDailyTBMstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of marking it
            ''' Deleted, so no pending delete remains for a later update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removev_LorvoVexDailyTBMstRow(ByVal row As v_LorvoVexDailyTBMstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table and ensures the DataSet's own schema is in
            ''' the set, adding it only if no byte-identical schema for the same target namespace is
            ''' already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows zero or more elements from the XML Schema namespace;
                ' decimal MaxValue is the library's way to say unbounded occurrences.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' where row data and change state are carried.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes tie the type to this DataSet's
                ' namespace and to this table class.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "v_LorvoVexDailyTBMstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' A fresh DsProGenBo is used only to obtain its serializable schema and namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already has schemas for that namespace is a comparison needed;
                ' otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the serialized DataSet schema once; each candidate schema is
                        ' written into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each write so bytes from an earlier, longer
                            ' candidate cannot affect its length or content.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte length cannot match, so only equal-length
                            ' candidates are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Walks both streams together until s1 ends or a byte pair
                                ' differs; with two 1200-byte schemas differing at the 400th byte,
                                ' the loop stops with s1.Position at 400.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the
                                ' identical schema is already present and the type is returned
                                ' without adding another copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed in Finally so they are released both on the early
                        ' Return and when no match is found.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is new or no candidate matched byte for byte; the
                ' DataSet schema is then added to the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable
            Inherits Global.System.Data.TypedTableBase(Of pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
            
            ''' <summary>
            ''' The only column field of this table, read by ShortGLColumn and rebound by InitVars.
            ''' </summary>
            Private columnShortGL As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                ' The base table is created first, then named so the name is set before the
                ' columns are initialised.
                MyBase.New
                Me.TableName = "pv_LorvoVexDailyTBMstGetLstYearUnrealisedGL"
                ' BeginInit and EndInit bracket InitClass, so initialisation is completed as one
                ' step after the columns are built.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table; columns and rows are not copied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' table.DataSet is read without a check, so the source table must belong to a
                ' DataSet.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source differs from
                ' its DataSet, so matching values stay inherited rather than being fixed on this
                ' table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, not as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whatever the DataSet holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Restores the table from serialized data; the base constructor rebuilds the columns,
            ''' after which InitVars rebinds the field to them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the field as bound by initialisation or InitVars; it is Nothing if no
            ''' ShortGL column was found.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ShortGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnShortGL
                End Get
            End Property
            
            ''' <summary>
            ''' Counts all entries in Rows, including rows marked Deleted that have not yet been
            ''' accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the row at the index to the typed class; an index outside the range raises an
            ''' exception from Rows, and Deleted rows are returned too.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
                Get
                    Return CType(Me.Rows(index),pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed events whose handlers receive the row as
            ''' pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow along with the action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChanging As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChanged As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeleting As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeleted As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and not already be in a table; adding it
            ''' twice or from another table makes Rows.Add throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub Addpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow(ByVal row As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call and returns it; for example, passing
            ''' "ABC" adds a row whose ShortGL is "ABC".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function Addpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow(ByVal ShortGL As String) As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
                Dim rowpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow = CType(Me.NewRow,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
                ' ItemArray assigns by column ordinal, so this one-value array fits only while
                ' ShortGL is the table's sole column.
                Dim columnValuesArray() As Object = New Object() {ShortGL}
                rowpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
                Return rowpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a new instance obtained through
                ' CreateInstance, so the cast to this class holds.
                Dim cln As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable = CType(MyBase.Clone,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable)
                ' InitVars makes the clone's field point to a column in the clone's own collection
                ' rather than to a column of this table.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Base Clone and Copy call this to obtain the new table, so copies keep the typed
                ' class.
                Return New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks the column up by name; if the collection has no ShortGL column the lookup
                ' yields Nothing and so does ShortGLColumn.
                Me.columnShortGL = MyBase.Columns("ShortGL")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
