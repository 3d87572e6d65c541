' Defines column schemas, typed row creation, change notification and XML schema publishing for
' two typed tables nested in the DsProGenBo DataSet. For the first table, InitClass builds the
' columns and their null, length and key rules. NewRow then yields typed rows through
' NewRowFromBuilder, and each row change is reported first by the base DataTable and then as a
' typed event. GetTypedTableSchema describes the table to XML serialization and adds the dataset
' schema to the caller's schema set only when no byte-identical schema is already there. The
' second table holds one ShortGL column, whose field is rebound by InitVars after cloning or
' deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class v_LorvoVexDailyTBMstDataTable
            Inherits System.Data.TypedTableBase(Of v_LorvoVexDailyTBMstRow)
            
            ''' <summary>
            ''' Builds the table's columns in a fixed order. That order sets each column's ordinal,
            ''' so any ItemArray written to a row must list its values in this same order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column maps to an XML element, not an attribute. Its default value is left
                ' as Nothing.
                Me.columnTBDate = New System.Data.DataColumn("TBDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnGLCode = New System.Data.DataColumn("GLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnShortGL = New System.Data.DataColumn("ShortGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShortGL)
                Me.columnDebitAmt = New System.Data.DataColumn("DebitAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAmt)
                Me.columnCreditAmt = New System.Data.DataColumn("CreditAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAmt)
                Me.columnSumDRCR = New System.Data.DataColumn("SumDRCR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSumDRCR)
                Me.columnqRptGrpID = New System.Data.DataColumn("qRptGrpID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrpID)
                Me.columnRptGrpDesc = New System.Data.DataColumn("RptGrpDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptGrpDesc)
                Me.columnqRptGrp1ID = New System.Data.DataColumn("qRptGrp1ID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrp1ID)
                Me.columnRptGrp1Desc = New System.Data.DataColumn("RptGrp1Desc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptGrp1Desc)
                Me.columnqRptGrp2ID = New System.Data.DataColumn("qRptGrp2ID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrp2ID)
                Me.columnRptGrp2Desc = New System.Data.DataColumn("RptGrp2Desc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptGrp2Desc)
                Me.columnTBType = New System.Data.DataColumn("TBType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBType)
                Me.columnDescription = New System.Data.DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnValuationGL = New System.Data.DataColumn("ValuationGL", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValuationGL)
                Me.columnUTFlag = New System.Data.DataColumn("UTFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFlag)
                Me.columnFundCurrency = New System.Data.DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnqManagerCode = New System.Data.DataColumn("qManagerCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqManagerCode)
                Me.columnFundDesc = New System.Data.DataColumn("FundDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundDesc)
                Me.columnFundName = New System.Data.DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnNAV = New System.Data.DataColumn("NAV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAV)
                Me.columnCashFlag = New System.Data.DataColumn("CashFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashFlag)
                ' The True argument makes TBDate plus GLCode the primary key. Adding a second row
                ' with the same date and GL code throws a ConstraintException, while the same GL
                ' code on a different date is accepted.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnTBDate, Me.columnGLCode}, true))
                ' Columns marked non-nullable reject DBNull when a row is added or an edit ends.
                ' Every column not marked this way accepts DBNull.
                Me.columnTBDate.AllowDBNull = false
                Me.columnGLCode.AllowDBNull = false
                ' MaxLength is enforced when a value is set: a 31-character GLCode throws, while
                ' 30 characters is accepted.
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnShortGL.AllowDBNull = false
                Me.columnShortGL.MaxLength = 6
                Me.columnDebitAmt.AllowDBNull = false
                Me.columnCreditAmt.AllowDBNull = false
                ' SumDRCR is read-only and may hold DBNull. A value can be given while the row is
                ' detached, but changing it on a row already in the table throws.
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
                Me.columnDescription.MaxLength = 100
                Me.columnValuationGL.AllowDBNull = false
                ' FundCurrency, qManagerCode, FundDesc and FundName keep length limits but may be
                ' DBNull, as may UTFlag and NAV, which get no rule at all.
                Me.columnFundCurrency.MaxLength = 3
                Me.columnqManagerCode.MaxLength = 15
                Me.columnFundDesc.MaxLength = 350
                Me.columnFundName.MaxLength = 350
                ' CashFlag must be present, unlike UTFlag, which is also a Short.
                Me.columnCashFlag.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newv_LorvoVexDailyTBMstRow() As v_LorvoVexDailyTBMstRow
                ' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row is
                ' detached until it is passed to Rows.Add.
                Return CType(Me.NewRow,v_LorvoVexDailyTBMstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' DataTable calls this whenever it needs a row object, both for NewRow and while
                ' loading data, so every row in this table is the typed row class.
                Return New v_LorvoVexDailyTBMstRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row type to use when it builds typed row arrays.
                Return GetType(v_LorvoVexDailyTBMstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so the typed event fires only after the DataTable's
                ' own RowChanged processing.
                MyBase.OnRowChanged(e)
                ' The event args object is created only when a handler is attached.
                If (Not (Me.v_LorvoVexDailyTBMstRowChangedEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexDailyTBMstRowChanged(Me, New v_LorvoVexDailyTBMstRowChangeEvent(CType(e.Row,v_LorvoVexDailyTBMstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Changing handlers run before the change is committed, so an exception thrown by
                ' a handler stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.v_LorvoVexDailyTBMstRowChangingEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexDailyTBMstRowChanging(Me, New v_LorvoVexDailyTBMstRowChangeEvent(CType(e.Row,v_LorvoVexDailyTBMstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' By the time the Deleted event fires, the row is marked deleted and its current
                ' values can no longer be read.
                If (Not (Me.v_LorvoVexDailyTBMstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexDailyTBMstRowDeleted(Me, New v_LorvoVexDailyTBMstRowChangeEvent(CType(e.Row,v_LorvoVexDailyTBMstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Deleting handlers still see the row's values before it is marked deleted.
                If (Not (Me.v_LorvoVexDailyTBMstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexDailyTBMstRowDeleting(Me, New v_LorvoVexDailyTBMstRowChangeEvent(CType(e.Row,v_LorvoVexDailyTBMstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removev_LorvoVexDailyTBMstRow(ByVal row As v_LorvoVexDailyTBMstRow)
                ' Rows.Remove detaches the row outright rather than marking it deleted, so no
                ' deletion is left for a later update to send.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type that serialization uses for this table. The type
                ' carries a lax sequence plus two fixed attributes, and the whole dataset schema
                ' is registered in xs as a side effect.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' This first wildcard allows zero or more elements from the XML Schema namespace,
                ' which is where an inline schema would appear.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' This second wildcard allows exactly one element from the DiffGram namespace,
                ' since MaxOccurs stays at its default of 1. It holds the row data.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace is taken from a new, empty DsProGenBo, so it matches
                ' whatever namespace the dataset class sets for itself.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Readers use this fixed name to identify which typed table the XML belongs to.
                attribute2.FixedValue = "v_LorvoVexDailyTBMstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is built from that throwaway instance, so it reflects the
                ' class definition and not any caller's data.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Duplicate checking happens only when xs already holds a schema with the same
                ' target namespace. Otherwise the schema goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written once to s1. Each existing schema in the
                        ' namespace is then written to s2 and compared byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clearing s2 lets each candidate be compared without leftover bytes
                            ' from the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' If the lengths differ, the schemas cannot be identical, so the byte
                            ' loop is skipped.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances while the bytes match. For two 500-byte
                                ' schemas that differ at byte 120, it stops with s1.Position at
                                ' 120, and that schema is rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 reaching its end means every byte matched. The same schema is
                                ' already registered, so it is not added again.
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
                ' This is reached when the namespace was absent or no schema matched exactly. A
                ' schema that differs but shares the namespace still gets this one added beside
                ' it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable
            Inherits System.Data.TypedTableBase(Of pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
            
            ''' <summary>
            ''' Holds the ShortGL column. Anything that replaces the Columns collection must refresh
            ''' this field through InitVars.
            ''' </summary>
            Private columnShortGL As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass, so the column setup is applied as one
                ' initialization step.
                MyBase.New
                Me.TableName = "pv_LorvoVexDailyTBMstGetLstYearUnrealisedGL"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet. Values that only matched the DataSet stay inherited here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name strings rather than by reference.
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
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from serialized data. InitVars must
                ' then rebind the column field, which would otherwise be empty.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ShortGLColumn() As System.Data.DataColumn
                Get
                    ' Returns the bound column, which is Nothing if InitVars found no column named
                    ' ShortGL.
                    Return Me.columnShortGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count includes rows marked deleted, because they stay in Rows until changes
                    ' are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
                Get
                    ' An index outside 0 to Count minus 1 throws from the Rows collection.
                    Return CType(Me.Rows(index),pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four row events share one handler type, which passes the typed row and the
            ''' DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChanging As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChanged As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeleting As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeleted As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow(ByVal row As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
                ' The row must come from this table's NewRow and must not already belong to a
                ' table. Otherwise Rows.Add throws.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow(ByVal ShortGL As String) As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
                ' Creates the row, fills it from an array whose single value goes to the first
                ' column, ShortGL, and then adds it.
                Dim rowpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow = CType(Me.NewRow,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
                ' A second column added to this table would need its value added to this array in
                ' ordinal order.
                Dim columnValuesArray() As Object = New Object() {ShortGL}
                rowpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow.ItemArray = columnValuesArray
                ' Constraints and row events apply at this Add, not when ItemArray is set.
                Me.Rows.Add(rowpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
                Return rowpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema into a fresh instance from CreateInstance.
                ' InitVars then points the field at the clone's own column.
                Dim cln As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable = CType(MyBase.Clone,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base Clone and Copy use this so that copies stay the typed table class.
                Return New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The lookup is by name. If no ShortGL column exists, the field becomes Nothing
                ' rather than an error being raised.
                Me.columnShortGL = MyBase.Columns("ShortGL")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
