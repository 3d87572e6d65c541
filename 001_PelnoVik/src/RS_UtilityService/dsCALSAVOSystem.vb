' Defines a typed DataSet whose typed tables are held both in the base Tables collection and in
' one field per table, plus one relation between the two settlement-leg tables. InitClass creates
' the tables and the relation and sets the set's name, namespace and schema mode. InitVars
' re-reads every field from Tables by name, so it must run whenever that collection is replaced or
' loses a member. ReadXmlSerializable rebuilds the set from XML and ends in InitVars, and
' SchemaChanged calls InitVars when a member is removed. GetSchemaSerializable and
' GetTypedDataSetSchema expose the set's XML schema to serializers.
Option Strict Off
Option Explicit On

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOSystem
        Inherits DataSet
        
        ''' <summary>
        ''' Loads the set from an XML reader during serialization. When the stream carries an inline
        ''' schema, the data is first read into a scratch DataSet. Each table that the scratch set
        ''' holds under a known name is wrapped in its typed class and added here, set-level
        ''' settings are copied, and the scratch data is merged in. Otherwise ReadXml fills the
        ''' tables InitClass already built. Both paths end in InitVars, so the table fields point at
        ''' what Tables now holds rather than at objects from before the load.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
            ' The mode is read from the incoming XML, not from this object's
            ' SchemaSerializationMode. A stream written without a schema therefore takes the
            ' ReadXml path, even though InitClass chose IncludeSchema.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset empties Tables and Relations first. Without it, adding a typed table under
                ' a name already in the collection would throw a duplicate-name error.
                Me.Reset
                Dim ds As DataSet = New DataSet()
                ds.ReadXml(reader)
                ' A table is rebuilt only if the XML held a table of that exact name; a missing
                ' one is skipped, so after InitVars its field is Nothing. For example, XML with
                ' only LorvoVexChargesChart data yields a set holding just that typed table, with
                ' every other table field Nothing.
                If (Not (ds.Tables("LorvoVexChargesChart")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexChargesChartDataTable(ds.Tables("LorvoVexChargesChart")))
                End If
                If (Not (ds.Tables("LorvoVexChargesCode")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexChargesCodeDataTable(ds.Tables("LorvoVexChargesCode")))
                End If
                If (Not (ds.Tables("aaDORDAVIOTranMethodCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOTranMethodCalsavoDataTable(ds.Tables("aaDORDAVIOTranMethodCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIOTransactionCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOTransactionCalsavoDataTable(ds.Tables("aaDORDAVIOTransactionCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIOInvestmentTypeCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOInvestmentTypeCalsavoDataTable(ds.Tables("aaDORDAVIOInvestmentTypeCalsavo")))
                End If
                If (Not (ds.Tables("paaDORDAVIOTransactionCalsavoList")) Is Nothing) Then
                    MyBase.Tables.Add(New paaDORDAVIOTransactionCalsavoListDataTable(ds.Tables("paaDORDAVIOTransactionCalsavoList")))
                End If
                If (Not (ds.Tables("paaDORDAVIOProductTypeCalsavoLookUp")) Is Nothing) Then
                    MyBase.Tables.Add(New paaDORDAVIOProductTypeCalsavoLookUpDataTable(ds.Tables("paaDORDAVIOProductTypeCalsavoLookUp")))
                End If
                If (Not (ds.Tables("paaDORDAVIOTransactionCalsavoCorpLookUp")) Is Nothing) Then
                    MyBase.Tables.Add(New paaDORDAVIOTransactionCalsavoCorpLookUpDataTable(ds.Tables("paaDORDAVIOTransactionCalsavoCorpLookUp")))
                End If
                If (Not (ds.Tables("sp_DynamicSQL")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_DynamicSQLDataTable(ds.Tables("sp_DynamicSQL")))
                End If
                If (Not (ds.Tables("aaDORDAVIOProductTypeCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOProductTypeCalsavoDataTable(ds.Tables("aaDORDAVIOProductTypeCalsavo")))
                End If
                ' These two tables are the parent and child of the set's only relation. This
                ' branch never re-adds the relation itself, so after InitVars its field holds
                ' whatever relation of that name the merge left in Relations, or Nothing.
                If (Not (ds.Tables("pBoAAAPHMSettLegSelectByCPCode")) Is Nothing) Then
                    MyBase.Tables.Add(New pBoAAAPHMSettLegSelectByCPCodeDataTable(ds.Tables("pBoAAAPHMSettLegSelectByCPCode")))
                End If
                If (Not (ds.Tables("BoAAAPHMSettleLegCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New BoAAAPHMSettleLegCalsavoDataTable(ds.Tables("BoAAAPHMSettleLegCalsavo")))
                End If
                If (Not (ds.Tables("LorvoVexDiminutionPctTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexDiminutionPctTrnDataTable(ds.Tables("LorvoVexDiminutionPctTrn")))
                End If
                If (Not (ds.Tables("aaDORDAVIONotification")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIONotificationDataTable(ds.Tables("aaDORDAVIONotification")))
                End If
                If (Not (ds.Tables("aaDORDAVIONotification_FunctionRolePdf")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIONotification_FunctionRolePdfDataTable(ds.Tables("aaDORDAVIONotification_FunctionRolePdf")))
                End If
                If (Not (ds.Tables("aaDORDAVIONotification_UserList")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIONotification_UserListDataTable(ds.Tables("aaDORDAVIONotification_UserList")))
                End If
                If (Not (ds.Tables("aaDORDAVIOValuationMethodCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOValuationMethodCalsavoDataTable(ds.Tables("aaDORDAVIOValuationMethodCalsavo")))
                End If
                If (Not (ds.Tables("spGetTranValMethod")) Is Nothing) Then
                    MyBase.Tables.Add(New spGetTranValMethodDataTable(ds.Tables("spGetTranValMethod")))
                End If
                If (Not (ds.Tables("spGetTranInvType")) Is Nothing) Then
                    MyBase.Tables.Add(New spGetTranInvTypeDataTable(ds.Tables("spGetTranInvType")))
                End If
                If (Not (ds.Tables("LorvoVexRollPendingList")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexRollPendingListDataTable(ds.Tables("LorvoVexRollPendingList")))
                End If
                If (Not (ds.Tables("LorvoVexRollPendingListView")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexRollPendingListViewDataTable(ds.Tables("LorvoVexRollPendingListView")))
                End If
                If (Not (ds.Tables("spSelectRollPendingList")) Is Nothing) Then
                    MyBase.Tables.Add(New spSelectRollPendingListDataTable(ds.Tables("spSelectRollPendingList")))
                End If
                If (Not (ds.Tables("sp_LorvoVexRollPendingList")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_LorvoVexRollPendingListDataTable(ds.Tables("sp_LorvoVexRollPendingList")))
                End If
                ' Set-level settings are copied before Merge, so the merged rows land under the
                ' incoming name, namespace, locale and case rule. With CaseSensitive False, for
                ' instance, later string comparisons in lookups and constraints ignore case.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                ' EnforceConstraints follows the source rather than the True set in InitClass, so
                ' a stream saved with constraints off stays unchecked after load.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' With preserveChanges False, incoming values overwrite matching rows.
                ' MissingSchemaAction.Add adds any table or column that the scratch set has and
                ' this set lacks, as plain objects with no typed field bound to them.
                Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
                ' Until this call the fields still reference the tables that Reset removed. Any
                ' use of them before this point would see detached tables rather than the loaded
                ' ones.
                Me.InitVars
            Else
                ' Without an inline schema, the XML is read into the typed tables InitClass
                ' already made, matched by name. InitVars then rebinds the fields to whatever
                ' Tables holds after the read.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Produces the schema by writing this set's XSD into a memory stream and parsing it back.
        ''' The result therefore reflects the tables and relations present at call time, including
        ''' any added after InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8 without an encoding
            ' declaration, which XmlTextReader reads back by default.
            Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
            ' Rewinding is required: left at the end, the reader would start after the written
            ' schema and find nothing to parse.
            stream.Position = 0
            Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Shorthand that rebinds the fields and also asks each table that is found to refresh its
        ''' own state.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Re-reads each table field from Tables by name and, when initTable is True, calls that
        ''' table's own InitVars. The DataTableCollection string indexer returns Nothing for an
        ''' absent name, so a missing table leaves Nothing in its field instead of throwing. CType
        ''' does throw InvalidCastException if a table of a known name exists but is not of the
        ''' typed class, for example a plain DataTable named LorvoVexChargesCode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableLorvoVexChargesChart = CType(MyBase.Tables("LorvoVexChargesChart"), LorvoVexChargesChartDataTable)
            ' With initTable False, only the dataset's own fields are refreshed and each table's
            ' InitVars is skipped.
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexChargesChart) Is Nothing) Then
                    Me.tableLorvoVexChargesChart.InitVars
                End If
            End If
            Me.tableLorvoVexChargesCode = CType(MyBase.Tables("LorvoVexChargesCode"), LorvoVexChargesCodeDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexChargesCode) Is Nothing) Then
                    Me.tableLorvoVexChargesCode.InitVars
                End If
            End If
            Me.tableaaDORDAVIOTranMethodCalsavo = CType(MyBase.Tables("aaDORDAVIOTranMethodCalsavo"), aaDORDAVIOTranMethodCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOTranMethodCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOTranMethodCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOTransactionCalsavo = CType(MyBase.Tables("aaDORDAVIOTransactionCalsavo"), aaDORDAVIOTransactionCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOTransactionCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOTransactionCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOInvestmentTypeCalsavo = CType(MyBase.Tables("aaDORDAVIOInvestmentTypeCalsavo"), aaDORDAVIOInvestmentTypeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOInvestmentTypeCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOInvestmentTypeCalsavo.InitVars
                End If
            End If
            Me.tablepaaDORDAVIOTransactionCalsavoList = CType(MyBase.Tables("paaDORDAVIOTransactionCalsavoList"), paaDORDAVIOTransactionCalsavoListDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepaaDORDAVIOTransactionCalsavoList) Is Nothing) Then
                    Me.tablepaaDORDAVIOTransactionCalsavoList.InitVars
                End If
            End If
            Me.tablepaaDORDAVIOProductTypeCalsavoLookUp = CType(MyBase.Tables("paaDORDAVIOProductTypeCalsavoLookUp"), paaDORDAVIOProductTypeCalsavoLookUpDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepaaDORDAVIOProductTypeCalsavoLookUp) Is Nothing) Then
                    Me.tablepaaDORDAVIOProductTypeCalsavoLookUp.InitVars
                End If
            End If
            Me.tablepaaDORDAVIOTransactionCalsavoCorpLookUp = CType(MyBase.Tables("paaDORDAVIOTransactionCalsavoCorpLookUp"), paaDORDAVIOTransactionCalsavoCorpLookUpDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepaaDORDAVIOTransactionCalsavoCorpLookUp) Is Nothing) Then
                    Me.tablepaaDORDAVIOTransactionCalsavoCorpLookUp.InitVars
                End If
            End If
            Me.tablesp_DynamicSQL = CType(MyBase.Tables("sp_DynamicSQL"), sp_DynamicSQLDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_DynamicSQL) Is Nothing) Then
                    Me.tablesp_DynamicSQL.InitVars
                End If
            End If
            Me.tableaaDORDAVIOProductTypeCalsavo = CType(MyBase.Tables("aaDORDAVIOProductTypeCalsavo"), aaDORDAVIOProductTypeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOProductTypeCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOProductTypeCalsavo.InitVars
                End If
            End If
            Me.tablepBoAAAPHMSettLegSelectByCPCode = CType(MyBase.Tables("pBoAAAPHMSettLegSelectByCPCode"), pBoAAAPHMSettLegSelectByCPCodeDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepBoAAAPHMSettLegSelectByCPCode) Is Nothing) Then
                    Me.tablepBoAAAPHMSettLegSelectByCPCode.InitVars
                End If
            End If
            Me.tableBoAAAPHMSettleLegCalsavo = CType(MyBase.Tables("BoAAAPHMSettleLegCalsavo"), BoAAAPHMSettleLegCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoAAAPHMSettleLegCalsavo) Is Nothing) Then
                    Me.tableBoAAAPHMSettleLegCalsavo.InitVars
                End If
            End If
            Me.tableLorvoVexDiminutionPctTrn = CType(MyBase.Tables("LorvoVexDiminutionPctTrn"), LorvoVexDiminutionPctTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexDiminutionPctTrn) Is Nothing) Then
                    Me.tableLorvoVexDiminutionPctTrn.InitVars
                End If
            End If
            Me.tableaaDORDAVIONotification = CType(MyBase.Tables("aaDORDAVIONotification"), aaDORDAVIONotificationDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIONotification) Is Nothing) Then
                    Me.tableaaDORDAVIONotification.InitVars
                End If
            End If
            Me.tableaaDORDAVIONotification_FunctionRolePdf = CType(MyBase.Tables("aaDORDAVIONotification_FunctionRolePdf"), aaDORDAVIONotification_FunctionRolePdfDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIONotification_FunctionRolePdf) Is Nothing) Then
                    Me.tableaaDORDAVIONotification_FunctionRolePdf.InitVars
                End If
            End If
            Me.tableaaDORDAVIONotification_UserList = CType(MyBase.Tables("aaDORDAVIONotification_UserList"), aaDORDAVIONotification_UserListDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIONotification_UserList) Is Nothing) Then
                    Me.tableaaDORDAVIONotification_UserList.InitVars
                End If
            End If
            Me.tableaaDORDAVIOValuationMethodCalsavo = CType(MyBase.Tables("aaDORDAVIOValuationMethodCalsavo"), aaDORDAVIOValuationMethodCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOValuationMethodCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOValuationMethodCalsavo.InitVars
                End If
            End If
            Me.tablespGetTranValMethod = CType(MyBase.Tables("spGetTranValMethod"), spGetTranValMethodDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGetTranValMethod) Is Nothing) Then
                    Me.tablespGetTranValMethod.InitVars
                End If
            End If
            Me.tablespGetTranInvType = CType(MyBase.Tables("spGetTranInvType"), spGetTranInvTypeDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGetTranInvType) Is Nothing) Then
                    Me.tablespGetTranInvType.InitVars
                End If
            End If
            Me.tableLorvoVexRollPendingList = CType(MyBase.Tables("LorvoVexRollPendingList"), LorvoVexRollPendingListDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexRollPendingList) Is Nothing) Then
                    Me.tableLorvoVexRollPendingList.InitVars
                End If
            End If
            Me.tableLorvoVexRollPendingListView = CType(MyBase.Tables("LorvoVexRollPendingListView"), LorvoVexRollPendingListViewDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexRollPendingListView) Is Nothing) Then
                    Me.tableLorvoVexRollPendingListView.InitVars
                End If
            End If
            Me.tablespSelectRollPendingList = CType(MyBase.Tables("spSelectRollPendingList"), spSelectRollPendingListDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespSelectRollPendingList) Is Nothing) Then
                    Me.tablespSelectRollPendingList.InitVars
                End If
            End If
            Me.tablesp_LorvoVexRollPendingList = CType(MyBase.Tables("sp_LorvoVexRollPendingList"), sp_LorvoVexRollPendingListDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_LorvoVexRollPendingList) Is Nothing) Then
                    Me.tablesp_LorvoVexRollPendingList.InitVars
                End If
            End If
            ' The relation is looked up by its name, and the field becomes Nothing when Relations
            ' holds no relation of that name.
            Me.relationFK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo = Me.Relations("FK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo")
        End Sub
        
        ''' <summary>
        ''' Builds the empty schema. It sets the set's identity, turns constraint checking on, and
        ''' chooses IncludeSchema so serialized output carries the schema that ReadXmlSerializable
        ''' checks for. It then creates and adds each typed table and finally the relation between
        ''' two of them. A table must be in Tables before the relation that uses its columns. The
        ''' field assignments here are what InitVars later re-reads under the same names.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.DataSetName = "dsCALSAVOSystem"
            Me.Prefix = ""
            ' This namespace is also what GetTypedDataSetSchema puts on its xs:any element. It is
            ' the target namespace under which that method compares and adds schemas.
            Me.Namespace = "http://tempuri.org/dsCALSAVOSystem.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            ' The name each table gives itself in its constructor, such as LorvoVexChargesChart,
            ' is the key that InitVars and ReadXmlSerializable use to find it again. Renaming a
            ' table means changing the string in all of those places.
            Me.tableLorvoVexChargesChart = New LorvoVexChargesChartDataTable()
            MyBase.Tables.Add(Me.tableLorvoVexChargesChart)
            Me.tableLorvoVexChargesCode = New LorvoVexChargesCodeDataTable()
            MyBase.Tables.Add(Me.tableLorvoVexChargesCode)
            Me.tableaaDORDAVIOTranMethodCalsavo = New aaDORDAVIOTranMethodCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOTranMethodCalsavo)
            Me.tableaaDORDAVIOTransactionCalsavo = New aaDORDAVIOTransactionCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOTransactionCalsavo)
            Me.tableaaDORDAVIOInvestmentTypeCalsavo = New aaDORDAVIOInvestmentTypeCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOInvestmentTypeCalsavo)
            Me.tablepaaDORDAVIOTransactionCalsavoList = New paaDORDAVIOTransactionCalsavoListDataTable()
            MyBase.Tables.Add(Me.tablepaaDORDAVIOTransactionCalsavoList)
            Me.tablepaaDORDAVIOProductTypeCalsavoLookUp = New paaDORDAVIOProductTypeCalsavoLookUpDataTable()
            MyBase.Tables.Add(Me.tablepaaDORDAVIOProductTypeCalsavoLookUp)
            Me.tablepaaDORDAVIOTransactionCalsavoCorpLookUp = New paaDORDAVIOTransactionCalsavoCorpLookUpDataTable()
            MyBase.Tables.Add(Me.tablepaaDORDAVIOTransactionCalsavoCorpLookUp)
            Me.tablesp_DynamicSQL = New sp_DynamicSQLDataTable()
            MyBase.Tables.Add(Me.tablesp_DynamicSQL)
            Me.tableaaDORDAVIOProductTypeCalsavo = New aaDORDAVIOProductTypeCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOProductTypeCalsavo)
            Me.tablepBoAAAPHMSettLegSelectByCPCode = New pBoAAAPHMSettLegSelectByCPCodeDataTable()
            MyBase.Tables.Add(Me.tablepBoAAAPHMSettLegSelectByCPCode)
            Me.tableBoAAAPHMSettleLegCalsavo = New BoAAAPHMSettleLegCalsavoDataTable()
            MyBase.Tables.Add(Me.tableBoAAAPHMSettleLegCalsavo)
            Me.tableLorvoVexDiminutionPctTrn = New LorvoVexDiminutionPctTrnDataTable()
            MyBase.Tables.Add(Me.tableLorvoVexDiminutionPctTrn)
            Me.tableaaDORDAVIONotification = New aaDORDAVIONotificationDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIONotification)
            Me.tableaaDORDAVIONotification_FunctionRolePdf = New aaDORDAVIONotification_FunctionRolePdfDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIONotification_FunctionRolePdf)
            Me.tableaaDORDAVIONotification_UserList = New aaDORDAVIONotification_UserListDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIONotification_UserList)
            Me.tableaaDORDAVIOValuationMethodCalsavo = New aaDORDAVIOValuationMethodCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOValuationMethodCalsavo)
            Me.tablespGetTranValMethod = New spGetTranValMethodDataTable()
            MyBase.Tables.Add(Me.tablespGetTranValMethod)
            Me.tablespGetTranInvType = New spGetTranInvTypeDataTable()
            MyBase.Tables.Add(Me.tablespGetTranInvType)
            Me.tableLorvoVexRollPendingList = New LorvoVexRollPendingListDataTable()
            MyBase.Tables.Add(Me.tableLorvoVexRollPendingList)
            Me.tableLorvoVexRollPendingListView = New LorvoVexRollPendingListViewDataTable()
            MyBase.Tables.Add(Me.tableLorvoVexRollPendingListView)
            Me.tablespSelectRollPendingList = New spSelectRollPendingListDataTable()
            MyBase.Tables.Add(Me.tablespSelectRollPendingList)
            Me.tablesp_LorvoVexRollPendingList = New sp_LorvoVexRollPendingListDataTable()
            MyBase.Tables.Add(Me.tablesp_LorvoVexRollPendingList)
            ' This relation links parent pBoAAAPHMSettLegSelectByCPCode.qTrnCode to child
            ' BoAAAPHMSettleLegCalsavo.qTrnCode, whatever its name says. Because createConstraints is
            ' false, no unique or foreign key constraint is made. Duplicate parent codes and child
            ' rows with no matching parent are both accepted, so the relation is only for
            ' navigating between rows. Both tables must already be in this set and have their
            ' columns built before this line, or the relation cannot be added.
            Me.relationFK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo = New System.Data.DataRelation("FK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo", New System.Data.DataColumn() {Me.tablepBoAAAPHMSettLegSelectByCPCode.qTrnCodeColumn}, New System.Data.DataColumn() {Me.tableBoAAAPHMSettleLegCalsavo.qTrnCodeColumn}, false)
            ' Adding registers the relation by name, which is how InitVars finds it again. Adding
            ' a second relation with the same name would throw.
            Me.Relations.Add(Me.relationFK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo)
        End Sub
        
        ''' <summary>
        ''' By the component-model convention, a ShouldSerialize method that returns False tells
        ''' design-time serializers not to persist the matching property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexChargesChart() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexChargesCode() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOTranMethodCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOTransactionCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOInvestmentTypeCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepaaDORDAVIOTransactionCalsavoList() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepaaDORDAVIOProductTypeCalsavoLookUp() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepaaDORDAVIOTransactionCalsavoCorpLookUp() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_DynamicSQL() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOProductTypeCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepBoAAAPHMSettLegSelectByCPCode() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeBoAAAPHMSettleLegCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexDiminutionPctTrn() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIONotification() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIONotification_FunctionRolePdf() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIONotification_UserList() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOValuationMethodCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespGetTranValMethod() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespGetTranInvType() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexRollPendingList() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexRollPendingListView() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespSelectRollPendingList() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_LorvoVexRollPendingList() As Boolean
            ' Every table created in InitClass has one of these methods, and each returns False,
            ' so design-time serializers persist none of the matching properties.
            Return false
        End Function
        
        ''' <summary>
        ''' Handles a collection change by rebinding all fields when something is removed; additions
        ''' are ignored. For example, removing the sp_DynamicSQL table leaves tablesp_DynamicSQL
        ''' Nothing after this runs. A table later added under a known name stays unbound until
        ''' InitVars runs again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an XML Schema complex type for this set: a sequence holding a single xs:any in
        ''' the set's namespace. The full dataset schema is registered in xs so that serializers can
        ''' resolve that namespace. A fresh instance supplies the namespace and schema, so the
        ''' result reflects InitClass and not any caller's loaded set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The any element uses the namespace set in InitClass, which is also the target
            ' namespace of the schema that is compared and added below.
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when xs already has a schema for this target namespace.
            ' Otherwise control falls straight through to the Add at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The new schema's bytes are written once into s1. Each existing schema under
                    ' the same namespace is then written into s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate so that its bytes never mix with
                        ' the previous candidate's.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Length acts as a quick filter: a 1,200-byte new schema is never compared
                        ' byte by byte against a 1,180-byte existing one.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte at a time while the bytes agree.
                            ' Because the lengths are equal, s2 cannot run out before s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A scan that leaves s1 at its end is treated as a match. The method
                            ' then returns without adding, so the same schema is not registered
                            ' twice.
                            If (s1.Position = s1.Length) Then
                                return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no existing schema matched. The dataset
            ' schema is added and the same complex type is returned.
            xs.Add(dsSchema)
            return type
        End Function
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexChargesChartDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexChargesChartRow)
            
            ''' <summary>
            ''' Creates the empty table. The table name is set first because it is the key used by
            ''' the dataset's Tables lookups. Column setup runs between BeginInit and EndInit so
            ''' that the table treats it as a single initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexChargesChart"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
