' Defines the typed DataSet DsProGenGST, which holds twenty typed tables and six parent/child
' relations between them, and supplies an XML schema for it. InitClass builds the tables, adds
' them to the Tables collection and then creates the relations from their key columns. InitVars
' does the reverse lookup: it re-reads every table and relation from the collections by name into
' the cached fields, so the fields stay in step after the collections change. SchemaChanged
' triggers that lookup when a removal is reported. GetTypedDataSetSchema gives XML serialization a
' schema type and adds the dataset's schema to a schema set only once.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits DataSet
        
        ''' <summary>
        ''' Parameterless form of InitVars. It passes True, so each table found is also asked to
        ''' refresh its own column fields, not just the dataset's table field. SchemaChanged uses
        ''' this form.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Re-binds every cached table and relation field to the object now held under the same
        ''' name in the collections. When initTable is False, only the dataset-level fields are
        ''' refreshed and each table's internal column fields are left as they are.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' The name looked up here must match the TableName set by the table's constructor, as
            ' in BoAAAGSTPmtRecTypeCalsavoDataTable. A missing name makes the DataTableCollection
            ' indexer return Nothing, and the field becomes Nothing. A table of that name that is
            ' not the typed class makes CType throw InvalidCastException.
            Me.tableBoAAAGSTPmtRecTypeCalsavo = CType(MyBase.Tables("BoAAAGSTPmtRecTypeCalsavo"),BoAAAGSTPmtRecTypeCalsavoDataTable)
            If (initTable = true) Then
                ' The Nothing check lets InitVars run after a table has been removed; without it,
                ' calling InitVars on a removed table would throw NullReferenceException.
                If (Not (Me.tableBoAAAGSTPmtRecTypeCalsavo) Is Nothing) Then
                    Me.tableBoAAAGSTPmtRecTypeCalsavo.InitVars
                End If
            End If
            ' The same lookup-then-refresh step repeats for each of the twenty tables, in the
            ' order InitClass adds them. A table added to InitClass needs a matching step here, or
            ' its field keeps pointing to a stale object after a schema change.
            Me.tableBoAAAGSTPmtTypeCalsavo = CType(MyBase.Tables("BoAAAGSTPmtTypeCalsavo"),BoAAAGSTPmtTypeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoAAAGSTPmtTypeCalsavo) Is Nothing) Then
                    Me.tableBoAAAGSTPmtTypeCalsavo.InitVars
                End If
            End If
            Me.tableBoAAAGSTPaymentTrn = CType(MyBase.Tables("BoAAAGSTPaymentTrn"),BoAAAGSTPaymentTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoAAAGSTPaymentTrn) Is Nothing) Then
                    Me.tableBoAAAGSTPaymentTrn.InitVars
                End If
            End If
            Me.tableaaAAAVATRateCalsavo = CType(MyBase.Tables("aaAAAVATRateCalsavo"),aaAAAVATRateCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaAAAVATRateCalsavo) Is Nothing) Then
                    Me.tableaaAAAVATRateCalsavo.InitVars
                End If
            End If
            Me.tableBoAAAGSTGAFTrn = CType(MyBase.Tables("BoAAAGSTGAFTrn"),BoAAAGSTGAFTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoAAAGSTGAFTrn) Is Nothing) Then
                    Me.tableBoAAAGSTGAFTrn.InitVars
                End If
            End If
            Me.tableaaAAAGSTClientCalsavo = CType(MyBase.Tables("aaAAAGSTClientCalsavo"),aaAAAGSTClientCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaAAAGSTClientCalsavo) Is Nothing) Then
                    Me.tableaaAAAGSTClientCalsavo.InitVars
                End If
            End If
            Me.tablesp_GenerateGAFTxt = CType(MyBase.Tables("sp_GenerateGAFTxt"),sp_GenerateGAFTxtDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GenerateGAFTxt) Is Nothing) Then
                    Me.tablesp_GenerateGAFTxt.InitVars
                End If
            End If
            Me.tablesp_GenerateGSTGAF = CType(MyBase.Tables("sp_GenerateGSTGAF"),sp_GenerateGSTGAFDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GenerateGSTGAF) Is Nothing) Then
                    Me.tablesp_GenerateGSTGAF.InitVars
                End If
            End If
            Me.tablespSplitServNGSTFee = CType(MyBase.Tables("spSplitServNGSTFee"),spSplitServNGSTFeeDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespSplitServNGSTFee) Is Nothing) Then
                    Me.tablespSplitServNGSTFee.InitVars
                End If
            End If
            Me.tableaaDORDAVIOExpPayeeCalsavo = CType(MyBase.Tables("aaDORDAVIOExpPayeeCalsavo"),aaDORDAVIOExpPayeeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOExpPayeeCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOExpPayeeCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo = CType(MyBase.Tables("aaDORDAVIOExpFundPayeeTaggingCalsavo"),aaDORDAVIOExpFundPayeeTaggingCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo.InitVars
                End If
            End If
            Me.tableTmpEInvoiceHst = CType(MyBase.Tables("TmpEInvoiceHst"),TmpEInvoiceHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tableTmpEInvoiceHst) Is Nothing) Then
                    Me.tableTmpEInvoiceHst.InitVars
                End If
            End If
            Me.tablesp_GenerateEInvoice = CType(MyBase.Tables("sp_GenerateEInvoice"),sp_GenerateEInvoiceDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GenerateEInvoice) Is Nothing) Then
                    Me.tablesp_GenerateEInvoice.InitVars
                End If
            End If
            Me.tablesp_GenerateCreditNote = CType(MyBase.Tables("sp_GenerateCreditNote"),sp_GenerateCreditNoteDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GenerateCreditNote) Is Nothing) Then
                    Me.tablesp_GenerateCreditNote.InitVars
                End If
            End If
            Me.tableLorvoVexExpPaymentTrn = CType(MyBase.Tables("LorvoVexExpPaymentTrn"),LorvoVexExpPaymentTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexExpPaymentTrn) Is Nothing) Then
                    Me.tableLorvoVexExpPaymentTrn.InitVars
                End If
            End If
            Me.tablesp_GetFundExpenses4TranApproval = CType(MyBase.Tables("sp_GetFundExpenses4TranApproval"),sp_GetFundExpenses4TranApprovalDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GetFundExpenses4TranApproval) Is Nothing) Then
                    Me.tablesp_GetFundExpenses4TranApproval.InitVars
                End If
            End If
            Me.tableaaAAAEInvoiceCounterPartyCalsavo = CType(MyBase.Tables("aaAAAEInvoiceCounterPartyCalsavo"),aaAAAEInvoiceCounterPartyCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaAAAEInvoiceCounterPartyCalsavo) Is Nothing) Then
                    Me.tableaaAAAEInvoiceCounterPartyCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOTaxRateCalsavo = CType(MyBase.Tables("aaDORDAVIOTaxRateCalsavo"),aaDORDAVIOTaxRateCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOTaxRateCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOTaxRateCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOExpPaymentTypeCalsavo = CType(MyBase.Tables("aaDORDAVIOExpPaymentTypeCalsavo"),aaDORDAVIOExpPaymentTypeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOExpPaymentTypeCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOExpPaymentTypeCalsavo.InitVars
                End If
            End If
            Me.tablefn_CalcUTFUpfrontFee = CType(MyBase.Tables("fn_CalcUTFUpfrontFee"),fn_CalcUTFUpfrontFeeDataTable)
            If (initTable = true) Then
                If (Not (Me.tablefn_CalcUTFUpfrontFee) Is Nothing) Then
                    Me.tablefn_CalcUTFUpfrontFee.InitVars
                End If
            End If
            ' Relations are re-read by name whatever initTable is, because they hold no column
            ' caches of their own. A relation missing from the collection leaves its field
            ' Nothing.
            Me.relationFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo = Me.Relations("FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo")
            Me.relationFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo = Me.Relations("FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo")
            Me.relationFK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPayeeCalsavo = Me.Relations("FK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPayeeCalsavo")
            Me.relationFK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPayeeCalsavo = Me.Relations("FK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPayeeCalsavo")
            Me.relationFK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPaymentTypeCalsavo = Me.Relations("FK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPaymentTypeCalsavo")
            ' This is the last of the six relation lookups. Each name must equal the name passed
            ' to the DataRelation constructor in InitClass, letter for letter.
            Me.relationFK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPaymentTypeCalsavo = Me.Relations("FK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPaymentTypeCalsavo")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Builds the dataset in a fixed order: first its identity and serialization settings,
            ' then the tables, then the relations. The relations read key columns through
            ' properties such as qPmtRecTypeColumn on the table fields, so every table object must
            ' exist before its relation is built.
            Me.DataSetName = "DsProGenGST"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/DsProGenGST.xsd"
            ' Each relation below is created with createConstraints set to False, so none of them
            ' adds a UniqueConstraint or ForeignKeyConstraint. A child row whose key value has no
            ' parent row is still accepted, and GetParentRow on it returns Nothing.
            Me.EnforceConstraints = true
            ' With IncludeSchema, serialization of the dataset carries the full schema with the
            ' data, so a reader can rebuild the tables and columns before loading rows.
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            ' Each table object is created and added right away, so it becomes reachable under its
            ' TableName, the name InitVars later uses to find it.
            Me.tableBoAAAGSTPmtRecTypeCalsavo = New BoAAAGSTPmtRecTypeCalsavoDataTable()
            MyBase.Tables.Add(Me.tableBoAAAGSTPmtRecTypeCalsavo)
            Me.tableBoAAAGSTPmtTypeCalsavo = New BoAAAGSTPmtTypeCalsavoDataTable()
            MyBase.Tables.Add(Me.tableBoAAAGSTPmtTypeCalsavo)
            Me.tableBoAAAGSTPaymentTrn = New BoAAAGSTPaymentTrnDataTable()
            MyBase.Tables.Add(Me.tableBoAAAGSTPaymentTrn)
            Me.tableaaAAAVATRateCalsavo = New aaAAAVATRateCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaAAAVATRateCalsavo)
            Me.tableBoAAAGSTGAFTrn = New BoAAAGSTGAFTrnDataTable()
            MyBase.Tables.Add(Me.tableBoAAAGSTGAFTrn)
            Me.tableaaAAAGSTClientCalsavo = New aaAAAGSTClientCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaAAAGSTClientCalsavo)
            Me.tablesp_GenerateGAFTxt = New sp_GenerateGAFTxtDataTable()
            MyBase.Tables.Add(Me.tablesp_GenerateGAFTxt)
            Me.tablesp_GenerateGSTGAF = New sp_GenerateGSTGAFDataTable()
            MyBase.Tables.Add(Me.tablesp_GenerateGSTGAF)
            Me.tablespSplitServNGSTFee = New spSplitServNGSTFeeDataTable()
            MyBase.Tables.Add(Me.tablespSplitServNGSTFee)
            Me.tableaaDORDAVIOExpPayeeCalsavo = New aaDORDAVIOExpPayeeCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOExpPayeeCalsavo)
            Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo = New aaDORDAVIOExpFundPayeeTaggingCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo)
            Me.tableTmpEInvoiceHst = New TmpEInvoiceHstDataTable()
            MyBase.Tables.Add(Me.tableTmpEInvoiceHst)
            Me.tablesp_GenerateEInvoice = New sp_GenerateEInvoiceDataTable()
            MyBase.Tables.Add(Me.tablesp_GenerateEInvoice)
            Me.tablesp_GenerateCreditNote = New sp_GenerateCreditNoteDataTable()
            MyBase.Tables.Add(Me.tablesp_GenerateCreditNote)
            Me.tableLorvoVexExpPaymentTrn = New LorvoVexExpPaymentTrnDataTable()
            MyBase.Tables.Add(Me.tableLorvoVexExpPaymentTrn)
            Me.tablesp_GetFundExpenses4TranApproval = New sp_GetFundExpenses4TranApprovalDataTable()
            MyBase.Tables.Add(Me.tablesp_GetFundExpenses4TranApproval)
            Me.tableaaAAAEInvoiceCounterPartyCalsavo = New aaAAAEInvoiceCounterPartyCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaAAAEInvoiceCounterPartyCalsavo)
            Me.tableaaDORDAVIOTaxRateCalsavo = New aaDORDAVIOTaxRateCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOTaxRateCalsavo)
            Me.tableaaDORDAVIOExpPaymentTypeCalsavo = New aaDORDAVIOExpPaymentTypeCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOExpPaymentTypeCalsavo)
            Me.tablefn_CalcUTFUpfrontFee = New fn_CalcUTFUpfrontFeeDataTable()
            ' fn_CalcUTFUpfrontFee is the twentieth and last table. Several of the tables take
            ' part in no relation and stand alone in the dataset.
            MyBase.Tables.Add(Me.tablefn_CalcUTFUpfrontFee)
            ' Links each BoAAAGSTPaymentTrn row to the BoAAAGSTPmtRecTypeCalsavo row whose
            ' qPmtRecType equals its qRecType. For example, a payment row with qRecType equal to a
            ' record type's qPmtRecType value gets that row from GetParentRow. A payment row whose
            ' qRecType matches no record type has no parent.
            Me.relationFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo = New System.Data.DataRelation("FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo", New System.Data.DataColumn() {Me.tableBoAAAGSTPmtRecTypeCalsavo.qPmtRecTypeColumn}, New System.Data.DataColumn() {Me.tableBoAAAGSTPaymentTrn.qRecTypeColumn}, false)
            Me.Relations.Add(Me.relationFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo)
            ' Links BoAAAGSTPaymentTrn to BoAAAGSTPmtTypeCalsavo through qPaymentType, which has
            ' the same name on both sides. A payment row therefore has up to two parents: one
            ' record type and one payment type.
            Me.relationFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo = New System.Data.DataRelation("FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo", New System.Data.DataColumn() {Me.tableBoAAAGSTPmtTypeCalsavo.qPaymentTypeColumn}, New System.Data.DataColumn() {Me.tableBoAAAGSTPaymentTrn.qPaymentTypeColumn}, false)
            Me.Relations.Add(Me.relationFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo)
            ' aaDORDAVIOExpPayeeCalsavo.qPayeeCode is the parent column for two relations: fund payee
            ' tagging and expense payment transactions. Changing that column's name or type
            ' affects both.
            Me.relationFK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPayeeCalsavo = New System.Data.DataRelation("FK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPayeeCalsavo", New System.Data.DataColumn() {Me.tableaaDORDAVIOExpPayeeCalsavo.qPayeeCodeColumn}, New System.Data.DataColumn() {Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo.qPayeeCodeColumn}, false)
            Me.Relations.Add(Me.relationFK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPayeeCalsavo)
            ' The second child of the payee table. A LorvoVexExpPaymentTrn row finds its payee
            ' through its qPayeeCode, in the same way as a tagging row does.
            Me.relationFK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPayeeCalsavo = New System.Data.DataRelation("FK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPayeeCalsavo", New System.Data.DataColumn() {Me.tableaaDORDAVIOExpPayeeCalsavo.qPayeeCodeColumn}, New System.Data.DataColumn() {Me.tableLorvoVexExpPaymentTrn.qPayeeCodeColumn}, false)
            Me.Relations.Add(Me.relationFK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPayeeCalsavo)
            ' aaDORDAVIOExpPaymentTypeCalsavo.qExpType is likewise the parent column for both the tagging
            ' table and the expense payment table.
            Me.relationFK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPaymentTypeCalsavo = New System.Data.DataRelation("FK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPaymentTypeCalsavo", New System.Data.DataColumn() {Me.tableaaDORDAVIOExpPaymentTypeCalsavo.qExpTypeColumn}, New System.Data.DataColumn() {Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo.qExpTypeColumn}, false)
            Me.Relations.Add(Me.relationFK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPaymentTypeCalsavo)
            ' Together with the relations above, this gives LorvoVexExpPaymentTrn and the tagging
            ' table the same two parents: a payee through qPayeeCode and an expense type through
            ' qExpType.
            Me.relationFK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPaymentTypeCalsavo = New System.Data.DataRelation("FK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPaymentTypeCalsavo", New System.Data.DataColumn() {Me.tableaaDORDAVIOExpPaymentTypeCalsavo.qExpTypeColumn}, New System.Data.DataColumn() {Me.tableLorvoVexExpPaymentTrn.qExpTypeColumn}, false)
            Me.Relations.Add(Me.relationFK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPaymentTypeCalsavo)
        End Sub
        
        ''' <summary>
        ''' Follows the component model's ShouldSerialize pattern. Returning False tells designers
        ''' and property-based serializers that the matching table member needs no persisting of its
        ''' own. The table's rows are written as part of the DataSet instead. The nineteen functions
        ''' that follow do the same for the other tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeBoAAAGSTPmtRecTypeCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeBoAAAGSTPmtTypeCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeBoAAAGSTPaymentTrn() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaAAAVATRateCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeBoAAAGSTGAFTrn() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaAAAGSTClientCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_GenerateGAFTxt() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_GenerateGSTGAF() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespSplitServNGSTFee() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOExpPayeeCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOExpFundPayeeTaggingCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeTmpEInvoiceHst() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_GenerateEInvoice() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_GenerateCreditNote() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexExpPaymentTrn() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_GetFundExpenses4TranApproval() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaAAAEInvoiceCounterPartyCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOTaxRateCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOExpPaymentTypeCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializefn_CalcUTFUpfrontFee() As Boolean
            ' As with every ShouldSerialize function here, the result does not depend on whether
            ' fn_CalcUTFUpfrontFee holds any rows.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' A full instance is built here only to read its Namespace and schema, so each call
            ' pays for constructing all twenty tables and six relations.
            Dim ds As DsProGenGST = New DsProGenGST()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            ' GetSchemaSerializable is the DataSet member that produces the XmlSchema describing
            ' this dataset's tables, columns and relations.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas are matched first by target namespace. Only when the set already has schemas
            ' under that namespace are the byte comparisons below needed.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset's schema is written to s1 once, and each candidate schema in the
                    ' set is compared against those bytes.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps it holding only the current
                        ' candidate. Otherwise bytes from earlier candidates would remain and the
                        ' lengths could never match.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The length test is a quick filter. For example, if s1 holds 1200 bytes
                        ' and the candidate 1180, the candidate is skipped without reading any
                        ' bytes.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because writing the schemas left them
                            ' positioned at their ends.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances through both streams in step while the bytes agree. Because
                            ' the lengths are equal, both reach their ends together when every
                            ' byte matches.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 reaching its end counts as an identical schema. The function then
                            ' returns without calling xs.Add, so the set does not get a second
                            ' copy of the same schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every way out, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from xs or no schema under it matched byte for
            ' byte, so the dataset's schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoAAAGSTPmtRecTypeCalsavoDataTable
            Inherits TypedTableBase(Of BoAAAGSTPmtRecTypeCalsavoRow)
            
            ''' <summary>
            ''' Backing field for qPmtRecTypeColumn. The dataset relation
            ''' FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo reads this column through that
            ''' property, so it must be set before DsProGenGST.InitClass builds the relation.
            ''' </summary>
            Private columnqPmtRecType As DataColumn
            
            ''' <summary>
            ''' Backing fields for the remaining column properties. They are returned as they are,
            ''' so each property gives back whatever column the field currently holds.
            ''' </summary>
            Private columnDescription As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before InitClass runs, and BeginInit/EndInit bracket the table
                ' setup. The name must stay "BoAAAGSTPmtRecTypeCalsavo", because
                ' DsProGenGST.InitVars finds the table by that string.
                MyBase.New
                Me.TableName = "BoAAAGSTPmtRecTypeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning dataset's values. Otherwise the new table keeps inheriting them. For
                ' example, a table and dataset both on the same culture leave Locale unset,
                ' because their ToString names compare equal.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whatever their values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' This is the parent key for relation FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo,
            ''' matched against BoAAAGSTPaymentTrn.qRecType.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qPmtRecTypeColumn() As DataColumn
                Get
                    Return Me.columnqPmtRecType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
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
            ''' Count is Rows.Count, so it includes every row in the collection, including rows
            ''' marked Deleted that have not been accepted yet. Browsable(False) keeps it out of
            ''' property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAGSTPmtRecTypeCalsavoRow
                Get
                    ' An index outside 0 to Count - 1 throws from the Rows collection. The cast
                    ' expects every row to be a BoAAAGSTPmtRecTypeCalsavoRow, which holds for rows
                    ' made by this table.
                    Return CType(Me.Rows(index),BoAAAGSTPmtRecTypeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Event for subscribers to changes on rows of this table. The handler's arguments are
            ''' defined by BoAAAGSTPmtRecTypeCalsavoRowChangeEventHandler.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGSTPmtRecTypeCalsavoRowChanging As BoAAAGSTPmtRecTypeCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
