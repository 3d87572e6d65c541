' Defines two strongly typed tables nested in the DsProGenUp DataSet. The UP fee table builds its
' 27 Decimal columns in InitClass and creates its own row class through NewRow and
' NewRowFromBuilder. It re-raises each base row event as a typed event, but only when a handler is
' attached. It also supplies an XML schema type for serializers and adds the DataSet schema to the
' caller's schema set unless a byte-identical copy is already there. The GAV table keeps one
' DataColumn field per column and exposes each through a read-only accessor; of its three
' constructors, only the parameterless one runs BeginInit, InitClass and EndInit.
Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    Partial Public Class sp_GenerateUPFeeDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GenerateUPFeeRow)
        
        ''' <summary>
        ''' Creates the columns and adds them in a fixed order, and that order sets their ordinals:
        ''' ManagementFee is 0, TrusteeFee is 1, and GSTAUMCharges2, the 27th, is 26. Every column
        ''' is Decimal with no expression and MappingType.Element, so XML writes each value as a
        ''' child element of its row. Running this twice on one table would fail at the first
        ''' Columns.Add, because a column with that name already exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is stored in its field before it is added, so row accessors can index by
            ' DataColumn instead of by name. No default value is set, so a new row holds DBNull in
            ' each of these columns until a value is written.
            Me.columnManagementFee = New Global.System.Data.DataColumn("ManagementFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManagementFee)
            ' Decimal keeps base-10 amounts exact, so 0.1 plus 0.2 sums to exactly 0.3 here, where
            ' Double would not.
            Me.columnTrusteeFee = New Global.System.Data.DataColumn("TrusteeFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFee)
            Me.columnAuditorFee = New Global.System.Data.DataColumn("AuditorFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditorFee)
            Me.columnCustodianFee = New Global.System.Data.DataColumn("CustodianFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFee)
            Me.columnBrokerageFee = New Global.System.Data.DataColumn("BrokerageFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFee)
            Me.columnMngRebate = New Global.System.Data.DataColumn("MngRebate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngRebate)
            Me.columnOneDayCustodianFee = New Global.System.Data.DataColumn("OneDayCustodianFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOneDayCustodianFee)
            Me.columnOneDayMngRebate = New Global.System.Data.DataColumn("OneDayMngRebate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOneDayMngRebate)
            Me.columnOneDayBrokerageFee = New Global.System.Data.DataColumn("OneDayBrokerageFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOneDayBrokerageFee)
            Me.columnOthCharges1Fee = New Global.System.Data.DataColumn("OthCharges1Fee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges1Fee)
            Me.columnOthCharges2Fee = New Global.System.Data.DataColumn("OthCharges2Fee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges2Fee)
            Me.columnLicenseFee = New Global.System.Data.DataColumn("LicenseFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseFee)
            ' GSTRevCharge takes ordinal 12, and the GST columns run up to GSTLicensesFee at 20.
            ' Code that reads by ordinal depends on this order, because inserting a column ahead
            ' of these shifts every later ordinal by one.
            Me.columnGSTRevCharge = New Global.System.Data.DataColumn("GSTRevCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRevCharge)
            Me.columnGSTMngFee = New Global.System.Data.DataColumn("GSTMngFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTMngFee)
            Me.columnGSTTrusteeFee = New Global.System.Data.DataColumn("GSTTrusteeFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTTrusteeFee)
            Me.columnGSTAuditorFee = New Global.System.Data.DataColumn("GSTAuditorFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAuditorFee)
            Me.columnGSTCustodianFee = New Global.System.Data.DataColumn("GSTCustodianFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTCustodianFee)
            Me.columnGSTBrokerageFee = New Global.System.Data.DataColumn("GSTBrokerageFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTBrokerageFee)
            Me.columnGSTOthCharges1 = New Global.System.Data.DataColumn("GSTOthCharges1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTOthCharges1)
            Me.columnGSTOthCharges2 = New Global.System.Data.DataColumn("GSTOthCharges2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTOthCharges2)
            Me.columnGSTLicensesFee = New Global.System.Data.DataColumn("GSTLicensesFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTLicensesFee)
            ' OthCharges3Fee, the two AUM charge columns and their GST columns come after
            ' GSTLicensesFee, at ordinals 21 to 26. They are not placed next to the matching fee
            ' and GST groups, so the grouping by name does not follow ordinal order.
            Me.columnOthCharges3Fee = New Global.System.Data.DataColumn("OthCharges3Fee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges3Fee)
            Me.columnAUMCharges1Fee = New Global.System.Data.DataColumn("AUMCharges1Fee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUMCharges1Fee)
            Me.columnAUMCharges2Fee = New Global.System.Data.DataColumn("AUMCharges2Fee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUMCharges2Fee)
            Me.columnGSTOthCharges3 = New Global.System.Data.DataColumn("GSTOthCharges3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTOthCharges3)
            Me.columnGSTAUMCharges1 = New Global.System.Data.DataColumn("GSTAUMCharges1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAUMCharges1)
            Me.columnGSTAUMCharges2 = New Global.System.Data.DataColumn("GSTAUMCharges2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAUMCharges2)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that joins the table only when it is added to Rows. NewRow builds
        ''' the row through NewRowFromBuilder, which returns an sp_GenerateUPFeeRow, so this cast
        ''' succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GenerateUPFeeRow() As sp_GenerateUPFeeRow
            Return CType(Me.NewRow,sp_GenerateUPFeeRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it creates a row, for example from NewRow or
        ''' while loading data. That keeps every row held by this table an instance of
        ''' sp_GenerateUPFeeRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_GenerateUPFeeRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class this table holds, so arrays the base creates
        ''' for its rows use sp_GenerateUPFeeRow as their element type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_GenerateUPFeeRow)
        End Function
        
        ''' <summary>
        ''' Forwards the base RowChanged notification as the typed sp_GenerateUPFeeRowChanged event,
        ''' with the row already cast and the same DataRowAction. For example, the action is Add
        ''' after a row is added to Rows, and Commit after AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so handlers of the untyped RowChanged event see a change
            ' before the typed handlers do.
            MyBase.OnRowChanged(e)
            ' The event's backing field is Nothing while no handler is attached. Checking it first
            ' skips building an argument object for a change that nobody listens to.
            If (Not (Me.sp_GenerateUPFeeRowChangedEvent) Is Nothing) Then
                ' The cast cannot fail, because this table only ever creates rows of its own row
                ' class.
                RaiseEvent sp_GenerateUPFeeRowChanged(Me, New sp_GenerateUPFeeRowChangeEvent(CType(e.Row,sp_GenerateUPFeeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is applied, while the proposed values are on the row. An
        ''' exception thrown by a typed handler leaves this method and reaches the code that made
        ''' the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first, the same order as in OnRowChanged, so the untyped and
            ' typed events always fire in one sequence.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_GenerateUPFeeRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_GenerateUPFeeRowChanging(Me, New sp_GenerateUPFeeRowChangeEvent(CType(e.Row,sp_GenerateUPFeeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked deleted. From then on, reading its Current version throws
        ''' DeletedRowInaccessibleException, while DataRowVersion.Original can still be read for a
        ''' row that existed before the delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_GenerateUPFeeRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_GenerateUPFeeRowDeleted(Me, New sp_GenerateUPFeeRowChangeEvent(CType(e.Row,sp_GenerateUPFeeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read. It also fires for rows
        ''' removed through Removesp_GenerateUPFeeRow, because Rows.Remove deletes the row before
        ''' accepting the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_GenerateUPFeeRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_GenerateUPFeeRowDeleting(Me, New sp_GenerateUPFeeRowChangeEvent(CType(e.Row,sp_GenerateUPFeeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright: Rows.Remove acts like Delete followed by AcceptChanges. Unlike
        ''' calling Delete on the row, this leaves no row in the Deleted state for a later update to
        ''' send on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GenerateUPFeeRow(ByVal row As sp_GenerateUPFeeRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the schema type that XmlSerializer uses for this table through the
        ''' XmlSchemaProvider mechanism, and makes sure the containing DataSet's schema is in xs.
        ''' The type is a sequence of any element from the XML Schema namespace followed by one from
        ''' the diffgram namespace, plus fixed namespace and tableTypeName attributes. The DataSet
        ''' schema is added only when no schema already held for its target namespace serializes to
        ''' the same bytes, so repeated calls for one DataSet do not add duplicates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A new DsProGenUp is created only to read its Namespace and its serializable schema;
            ' none of its data is used.
            Dim ds As DsProGenUp = New DsProGenUp
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' With MinOccurs 0 and MaxOccurs Decimal.MaxValue, which the schema object model
            ' writes as unbounded, the XML Schema part may be absent or may appear many times.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates this content only where a matching schema is available and
            ' accepts it otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram part is required: MinOccurs is 1 and MaxOccurs keeps its default of 1,
            ' so exactly one such element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' FixedValue limits the attribute to the DataSet's own namespace, so a document
            ' carrying any other value fails validation against this type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' The literal class name ties the element back to this table class when a schema set
            ' holds several table types.
            attribute2.FixedValue = "sp_GenerateUPFeeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A duplicate is possible only when xs already has schemas for the same target
            ' namespace. Otherwise the comparison is skipped and the schema is added directly
            ' below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1. Each candidate is then
                    ' written into s2, which SetLength(0) empties first so no bytes from an
                    ' earlier candidate remain.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first is a cheap filter: a 500-byte s1 against a
                        ' 480-byte candidate is skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            ' Both positions are rewound because Write leaves each stream
                            ' positioned at its end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first differing byte.
                            ' For two 500-byte streams that differ at index 37, reading stops with
                            ' s1.Position at 38, not 500, so that candidate is not taken as a
                            ' match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the type is returned
                            ' and xs is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Finally runs on every exit, including the early Return inside the loop, so
                    ' both memory streams are closed even when a match is found.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for that namespace or none of them matched byte for
            ' byte; the DataSet schema is then added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_BoGenerateGAVDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BoGenerateGAVRow)
        
        ''' <summary>
        ''' Each column of the GAV table has one private field. The accessors below return these
        ''' fields as they are, and each field stays Nothing until the table assigns it, so reading
        ''' an accessor on a table still being built gives Nothing rather than throwing.
        ''' </summary>
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnEQT_MVFC As Global.System.Data.DataColumn
        
        Private columnEQT_ForMVFC As Global.System.Data.DataColumn
        
        Private columnBND_MVFC As Global.System.Data.DataColumn
        
        Private columnBND_ForMVFC As Global.System.Data.DataColumn
        
        Private columnCIS_MVFC As Global.System.Data.DataColumn
        
        Private columnCSH_MVFC As Global.System.Data.DataColumn
        
        Private columnDEV_MVFC As Global.System.Data.DataColumn
        
        Private columnOTH_MVFC As Global.System.Data.DataColumn
        
        Private columnTOT_MVFC As Global.System.Data.DataColumn
        
        Private columnEQT_VGains As Global.System.Data.DataColumn
        
        Private columnEQT_ForVGains As Global.System.Data.DataColumn
        
        Private columnBND_VGains As Global.System.Data.DataColumn
        
        Private columnBND_ForVGains As Global.System.Data.DataColumn
        
        Private columnLRA_VGains As Global.System.Data.DataColumn
        
        Private columnDEV_VGains As Global.System.Data.DataColumn
        
        Private columnCIS_VGains As Global.System.Data.DataColumn
        
        Private columnCSH_VGains As Global.System.Data.DataColumn
        
        Private columnCF_CashC As Global.System.Data.DataColumn
        
        Private columnCF_CashFX As Global.System.Data.DataColumn
        
        Private columnCF_TradeDebtor As Global.System.Data.DataColumn
        
        Private columnCF_TradeCreditor As Global.System.Data.DataColumn
        
        Private columnCF_MngtDebtor As Global.System.Data.DataColumn
        
        Private columnCF_MngtCreditor As Global.System.Data.DataColumn
        
        Private columnCF_DivAccrual As Global.System.Data.DataColumn
        
        Private columnCF_DivAccrualFX As Global.System.Data.DataColumn
        
        Private columnCF_DivTaxRec As Global.System.Data.DataColumn
        
        Private columnCF_OthDebtor As Global.System.Data.DataColumn
        
        Private columnCF_OthCreditor As Global.System.Data.DataColumn
        
        Private columnCF_ProTax As Global.System.Data.DataColumn
        
        Private columnCF_ProDefTax As Global.System.Data.DataColumn
        
        Private columnCF_ProDistri As Global.System.Data.DataColumn
        
        Private columnCF_MngFeeBF As Global.System.Data.DataColumn
        
        Private columnCF_MngRebateBF As Global.System.Data.DataColumn
        
        Private columnCF_TrusteeFeeBF As Global.System.Data.DataColumn
        
        Private columnCF_AuditorFeeBF As Global.System.Data.DataColumn
        
        Private columnCF_CustodianFeeBF As Global.System.Data.DataColumn
        
        Private columnCF_BrokerageFeeBF As Global.System.Data.DataColumn
        
        Private columnCF_Others As Global.System.Data.DataColumn
        
        Private columnCF_Total As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' UP_GAV is declared between CF_Total and the later CF_ BF fields. The order of field
        ''' declarations does not set column ordinals; ordinals follow the order in which columns
        ''' are added to Columns.
        ''' </summary>
        Private columnUP_GAV As Global.System.Data.DataColumn
        
        Private columnCF_OthCharges1BF As Global.System.Data.DataColumn
        
        Private columnCF_OthCharges2BF As Global.System.Data.DataColumn
        
        Private columnCF_LicensesFeeBF As Global.System.Data.DataColumn
        
        Private columnCF_GSTRevChargeBF As Global.System.Data.DataColumn
        
        Private columnCF_PerfFeeBF As Global.System.Data.DataColumn
        
        Private columnCF_OthCharges3BF As Global.System.Data.DataColumn
        
        Private columnCF_AUMCharges1BF As Global.System.Data.DataColumn
        
        Private columnCF_AUMCharges2BF As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty table named sp_BoGenerateGAV. The name is set before the columns are
        ''' built, so the table already carries it when InitClass runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BoGenerateGAV"
            ' BeginInit and EndInit wrap InitClass, so the column setup completes as one
            ' initialization step, and EndInit finishes any deferred work before the table is
            ' used.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another DataTable, but not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when the source table overrides its
        ''' DataSet's value, so a setting the source only inherited is left unset here and keeps
        ''' following the DataSet this table belongs to. Prefix and MinimumCapacity are always
        ''' copied. The source must belong to a DataSet, because each comparison reads
        ''' table.DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two separate CultureInfo objects
            ' for en-US count as equal and nothing is copied.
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
        ''' Used when the table is deserialized: the base constructor restores the table from info.
        ''' That is why this calls InitVars rather than InitClass, since adding every column a
        ''' second time would fail on the first duplicate name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The accessor returns the stored column object, so a caller can pass it to a row's Item
        ''' or IsNull overloads that take a DataColumn and skip the name lookup a string index
        ''' needs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EQT_MVFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQT_MVFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EQT_ForMVFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQT_ForMVFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_MVFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_MVFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_ForMVFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_ForMVFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CIS_MVFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIS_MVFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSH_MVFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSH_MVFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEV_MVFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEV_MVFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTH_MVFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTH_MVFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOT_MVFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOT_MVFC
            End Get
        End Property
        
        ''' <summary>
        ''' The VGains accessors work like the MVFC ones above, each returning its field with no
        ''' lookup in Columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EQT_VGainsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQT_VGains
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EQT_ForVGainsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQT_ForVGains
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_VGainsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_VGains
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_ForVGainsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_ForVGains
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LRA_VGainsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLRA_VGains
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEV_VGainsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEV_VGains
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CIS_VGainsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIS_VGains
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSH_VGainsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSH_VGains
            End Get
        End Property
        
        ''' <summary>
        ''' Each CF_ accessor returns the same DataColumn instance on every call, so it can be
        ''' compared by reference, for example against e.Column in a ColumnChanged handler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_CashCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_CashC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_CashFXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_CashFX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_TradeDebtorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_TradeDebtor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_TradeCreditorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_TradeCreditor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_MngtDebtorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_MngtDebtor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_MngtCreditorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_MngtCreditor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_DivAccrualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_DivAccrual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_DivAccrualFXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_DivAccrualFX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_DivTaxRecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_DivTaxRec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_OthDebtorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_OthDebtor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_OthCreditorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_OthCreditor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_ProTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_ProTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_ProDefTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_ProDefTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_ProDistriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_ProDistri
            End Get
        End Property
        
        ''' <summary>
        ''' These BF accessors are read-only, so a column can be looked up through them but not
        ''' replaced, and every caller sees the one field value set during initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_MngFeeBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_MngFeeBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_MngRebateBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_MngRebateBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_TrusteeFeeBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_TrusteeFeeBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_AuditorFeeBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_AuditorFeeBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_CustodianFeeBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_CustodianFeeBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_BrokerageFeeBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_BrokerageFeeBF
            End Get
        End Property
        
        ''' <summary>
        ''' Exposing the column rather than a value means callers read data row by row, for example
        ''' row(table.CF_OthersColumn), and may get DBNull wherever the column allows nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CF_OthersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_Others
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
