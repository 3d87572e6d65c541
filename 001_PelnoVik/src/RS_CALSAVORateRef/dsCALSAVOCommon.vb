' A typed DataSet that holds nineteen named DataTables and keeps one strongly typed field per
' table in step with the base Tables collection. InitClass sets the DataSet's own XML settings,
' creates each typed table and adds it to the collection. InitVars re-reads the same tables by
' name into the fields, and SchemaChanged calls InitVars again after a table is removed.
' GetTypedDataSetSchema describes the DataSet for XML schema export and adds its schema to the
' caller's schema set unless a matching one is already there. The nested City table class gives
' typed column access, typed row indexing, row adding, a three-part key lookup and cloning.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_CALSAVORateRef
    Partial Public Class dsCALSAVOCommon
        Inherits DataSet
        
        ''' <summary>
        ''' Rebinds every typed table field from the base Tables collection, looking each one up by
        ''' name. The collection's string indexer gives Nothing for a missing name, so the field
        ''' becomes Nothing rather than throwing. A table with the right name but a different class
        ''' would make CType throw InvalidCastException. When initTable is True, each table found
        ''' also rebinds its own column fields through its InitVars.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' The string here must equal the TableName the City table's constructor sets. If the
            ' two differ, this field stays Nothing even though the table is in the collection.
            Me.tableaaDORDAVIOCityCalsavo = CType(MyBase.Tables("aaDORDAVIOCityCalsavo"),aaDORDAVIOCityCalsavoDataTable)
            ' With initTable False only the table references are refreshed, and the column fields
            ' inside each table are left as they are.
            If (initTable = true) Then
                ' Skips tables that were not found, so a DataSet that lacks one of the nineteen
                ' names still rebinds the rest without a NullReferenceException.
                If (Not (Me.tableaaDORDAVIOCityCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOCityCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOCommonHolidayCalsavo = CType(MyBase.Tables("aaDORDAVIOCommonHolidayCalsavo"),aaDORDAVIOCommonHolidayCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOCommonHolidayCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOCommonHolidayCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOCountryCalsavo = CType(MyBase.Tables("aaDORDAVIOCountryCalsavo"),aaDORDAVIOCountryCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOCountryCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOCountryCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIODataTypeCalsavo = CType(MyBase.Tables("aaDORDAVIODataTypeCalsavo"),aaDORDAVIODataTypeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIODataTypeCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIODataTypeCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOHolidayCalsavo = CType(MyBase.Tables("aaDORDAVIOHolidayCalsavo"),aaDORDAVIOHolidayCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOHolidayCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOHolidayCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOLanguageCalsavo = CType(MyBase.Tables("aaDORDAVIOLanguageCalsavo"),aaDORDAVIOLanguageCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOLanguageCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOLanguageCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOStateCalsavo = CType(MyBase.Tables("aaDORDAVIOStateCalsavo"),aaDORDAVIOStateCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOStateCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOStateCalsavo.InitVars
                End If
            End If
            ' Names that start with p, sp or API_ are looked up exactly as the others are; the
            ' prefix has no effect on this code.
            Me.tablepaaDORDAVIOCurrencyCalsavoLookUp = CType(MyBase.Tables("paaDORDAVIOCurrencyCalsavoLookUp"),paaDORDAVIOCurrencyCalsavoLookUpDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepaaDORDAVIOCurrencyCalsavoLookUp) Is Nothing) Then
                    Me.tablepaaDORDAVIOCurrencyCalsavoLookUp.InitVars
                End If
            End If
            Me.tablepDynamicLookUp = CType(MyBase.Tables("pDynamicLookUp"),pDynamicLookUpDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepDynamicLookUp) Is Nothing) Then
                    Me.tablepDynamicLookUp.InitVars
                End If
            End If
            Me.tableaaDORDAVIOSectorKLSECalsavo = CType(MyBase.Tables("aaDORDAVIOSectorKLSECalsavo"),aaDORDAVIOSectorKLSECalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOSectorKLSECalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOSectorKLSECalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOCurrencyCalsavo = CType(MyBase.Tables("aaDORDAVIOCurrencyCalsavo"),aaDORDAVIOCurrencyCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOCurrencyCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOCurrencyCalsavo.InitVars
                End If
            End If
            Me.tableStockViewDropList = CType(MyBase.Tables("StockViewDropList"),StockViewDropListDataTable)
            If (initTable = true) Then
                If (Not (Me.tableStockViewDropList) Is Nothing) Then
                    Me.tableStockViewDropList.InitVars
                End If
            End If
            Me.tablepExecQuery = CType(MyBase.Tables("pExecQuery"),pExecQueryDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepExecQuery) Is Nothing) Then
                    Me.tablepExecQuery.InitVars
                End If
            End If
            Me.tableaaDORDAVIOExchangeCalsavo = CType(MyBase.Tables("aaDORDAVIOExchangeCalsavo"),aaDORDAVIOExchangeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOExchangeCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOExchangeCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOSectorInternalCalsavo = CType(MyBase.Tables("aaDORDAVIOSectorInternalCalsavo"),aaDORDAVIOSectorInternalCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOSectorInternalCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOSectorInternalCalsavo.InitVars
                End If
            End If
            Me.tableAPI_Currency = CType(MyBase.Tables("API_Currency"),API_CurrencyDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAPI_Currency) Is Nothing) Then
                    Me.tableAPI_Currency.InitVars
                End If
            End If
            Me.tablespGetRSPData = CType(MyBase.Tables("spGetRSPData"),spGetRSPDataDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGetRSPData) Is Nothing) Then
                    Me.tablespGetRSPData.InitVars
                End If
            End If
            Me.tableaaDORDAVIOSecurityHolidayCalsavo = CType(MyBase.Tables("aaDORDAVIOSecurityHolidayCalsavo"),aaDORDAVIOSecurityHolidayCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOSecurityHolidayCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOSecurityHolidayCalsavo.InitVars
                End If
            End If
            ' The order of the lookups has no effect, because each one is by name. The order in
            ' InitClass is different: it decides each table's index in the collection.
            Me.tableaaDORDAVIOCompanyCalsavo = CType(MyBase.Tables("aaDORDAVIOCompanyCalsavo"),aaDORDAVIOCompanyCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOCompanyCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOCompanyCalsavo.InitVars
                End If
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the DataSet's name, XML prefix, namespace, constraint checking and schema mode,
        ''' then builds all nineteen tables. Each table is created and then added straight away, so
        ''' its position in Tables follows the order of these lines.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' DataSetName becomes the root element name when the DataSet is written as XML, so
            ' renaming it changes the XML that readers expect.
            Me.DataSetName = "dsCALSAVOCommon"
            Me.Prefix = ""
            ' GetTypedDataSetSchema reads this value back through a fresh instance for its xs:any
            ' element. The schema's target namespace is also what the schema-set lookup is keyed
            ' on.
            Me.Namespace = "http://tempuri.org/dsCALSAVOCommon.xsd"
            ' With constraints enforced, unique and primary key constraints are checked as rows
            ' are added or changed. The City table's Rows.Find lookup needs such a key.
            Me.EnforceConstraints = true
            ' IncludeSchema makes binary serialization carry the full schema along with the data,
            ' rather than relying on the receiver's own typed definition.
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            ' Tables.Add throws a DuplicateNameException if a table with the same name and
            ' namespace is already in the collection. InitClass is therefore meant to run once
            ' against an empty collection.
            Me.tableaaDORDAVIOCityCalsavo = New aaDORDAVIOCityCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOCityCalsavo)
            Me.tableaaDORDAVIOCommonHolidayCalsavo = New aaDORDAVIOCommonHolidayCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOCommonHolidayCalsavo)
            Me.tableaaDORDAVIOCountryCalsavo = New aaDORDAVIOCountryCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOCountryCalsavo)
            Me.tableaaDORDAVIODataTypeCalsavo = New aaDORDAVIODataTypeCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIODataTypeCalsavo)
            Me.tableaaDORDAVIOHolidayCalsavo = New aaDORDAVIOHolidayCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOHolidayCalsavo)
            Me.tableaaDORDAVIOLanguageCalsavo = New aaDORDAVIOLanguageCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOLanguageCalsavo)
            Me.tableaaDORDAVIOStateCalsavo = New aaDORDAVIOStateCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOStateCalsavo)
            Me.tablepaaDORDAVIOCurrencyCalsavoLookUp = New paaDORDAVIOCurrencyCalsavoLookUpDataTable()
            MyBase.Tables.Add(Me.tablepaaDORDAVIOCurrencyCalsavoLookUp)
            Me.tablepDynamicLookUp = New pDynamicLookUpDataTable()
            MyBase.Tables.Add(Me.tablepDynamicLookUp)
            Me.tableaaDORDAVIOSectorKLSECalsavo = New aaDORDAVIOSectorKLSECalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOSectorKLSECalsavo)
            Me.tableaaDORDAVIOCurrencyCalsavo = New aaDORDAVIOCurrencyCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOCurrencyCalsavo)
            Me.tableStockViewDropList = New StockViewDropListDataTable()
            MyBase.Tables.Add(Me.tableStockViewDropList)
            Me.tablepExecQuery = New pExecQueryDataTable()
            MyBase.Tables.Add(Me.tablepExecQuery)
            Me.tableaaDORDAVIOExchangeCalsavo = New aaDORDAVIOExchangeCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOExchangeCalsavo)
            Me.tableaaDORDAVIOSectorInternalCalsavo = New aaDORDAVIOSectorInternalCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOSectorInternalCalsavo)
            Me.tableAPI_Currency = New API_CurrencyDataTable()
            MyBase.Tables.Add(Me.tableAPI_Currency)
            Me.tablespGetRSPData = New spGetRSPDataDataTable()
            MyBase.Tables.Add(Me.tablespGetRSPData)
            Me.tableaaDORDAVIOSecurityHolidayCalsavo = New aaDORDAVIOSecurityHolidayCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOSecurityHolidayCalsavo)
            Me.tableaaDORDAVIOCompanyCalsavo = New aaDORDAVIOCompanyCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOCompanyCalsavo)
        End Sub
        
        ''' <summary>
        ''' A ShouldSerialize method named after a property tells component-model serializers, such
        ''' as designers, whether to persist that property. Returning False keeps the table out of
        ''' that path, and the table still travels with the DataSet's own XML and binary
        ''' serialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOCityCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOCommonHolidayCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOCountryCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIODataTypeCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOHolidayCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOLanguageCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOStateCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepaaDORDAVIOCurrencyCalsavoLookUp() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepDynamicLookUp() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Same False result as every other ShouldSerialize method here, one per table property,
        ''' nineteen in all.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOSectorKLSECalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOCurrencyCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeStockViewDropList() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepExecQuery() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOExchangeCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOSectorInternalCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeAPI_Currency() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespGetRSPData() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOSecurityHolidayCalsavo() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' The last of the nineteen ShouldSerialize methods, matching the last table created in
        ''' InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOCompanyCalsavo() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Handles changes to a collection. Only a Remove action leads to a call to the
        ''' parameterless InitVars overload; Add and Refresh actions are ignored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Builds a complex type whose sequence holds a single xs:any element limited to the
        ''' DataSet's namespace. The same call also makes sure the schema set holds this DataSet's
        ''' full schema. It returns the same kind of type object whether it adds the schema or finds
        ''' a match already in the set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' A throwaway instance, used only to read the namespace and the serializable schema
            ' that InitClass gives every instance.
            Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            ' GetSchemaSerializable yields the DataSet's schema as an XmlSchema. Its
            ' TargetNamespace is the key for the lookup in xs.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison runs only when xs already holds schemas for this target
            ' namespace; otherwise the code goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet's schema is written once into s1, and every candidate schema in
                    ' xs is compared against those bytes.
                    dsSchema.Write(s1)
                    ' A set can hold several schemas with the same target namespace, so each one
                    ' is tried in turn until one passes the check below.
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write makes sure leftover bytes from an
                        ' earlier, longer candidate never take part in the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A quick length filter: if s1 holds 1200 bytes and a candidate writes
                        ' 1180, the byte loop is skipped for that candidate.
                        If (s1.Length = s2.Length) Then
                            ' Both streams sit at their end after being written, so both are
                            ' rewound before being read byte by byte.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each turn of the loop reads one byte from each stream and continues
                            ' while the two are equal and s1 has not reached its end. The loop
                            ' body is empty, because all the work is done by the reads in the
                            ' condition.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The function then returns
                            ' at once without adding the schema, so xs does not get a second copy
                            ' for this namespace.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every path out of the Try,
                    ' including the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema exists for the namespace or no candidate matched. The
            ' DataSet's schema is then added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOCityCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOCityCalsavoRow)
            
            ''' <summary>
            ''' Sets the table name first, then runs InitClass between BeginInit and EndInit, so the
            ''' table's setup happens inside an initialization block that EndInit closes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' This name is the key the DataSet's InitVars uses to find the table again. Keep
                ' both strings identical.
                Me.TableName = "aaDORDAVIOCityCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying columns or rows.
            ''' Case sensitivity, locale and namespace are copied only when they differ from the
            ''' source table's DataSet, so settings that match are left for the containing DataSet
            ''' to supply. The source table must belong to a DataSet, or the table.DataSet reads
            ''' throw a NullReferenceException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names. For example, two locales that both
                ' render as "en-US" count as equal, and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whatever the DataSet holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The serialization constructor lets the base class restore the table, then calls
            ''' InitVars so the typed column fields point at the restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns its stored field directly, with no lookup by name. The
            ''' six fields appear in the same order the row-adding function fills its values array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCityIDColumn() As DataColumn
                Get
                    Return Me.columnqCityID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CityNameColumn() As DataColumn
                Get
                    Return Me.columnCityName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStateIDColumn() As DataColumn
                Get
                    Return Me.columnqStateID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    Return Me.columnqCountryID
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
            ''' Count is just Rows.Count. Browsable(False) hides it from property browsers.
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
            ''' Casts the row at the given position to the typed row class. An index outside 0 to
            ''' Count-1 makes the Rows indexer throw an IndexOutOfRangeException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOCityCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOCityCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four row events share the aaDORDAVIOCityCalsavoRowChangeEventHandler type, so
            ''' one handler method can subscribe to the changing, changed, deleting and deleted
            ''' notifications.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOCityCalsavoRowChanging As aaDORDAVIOCityCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOCityCalsavoRowChanged As aaDORDAVIOCityCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOCityCalsavoRowDeleting As aaDORDAVIOCityCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOCityCalsavoRowDeleted As aaDORDAVIOCityCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that already exists. Rows.Add throws an ArgumentException if the row
            ''' belongs to another table or is already in this one, so the row should come from this
            ''' table's NewRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOCityCalsavoRow(ByVal row As aaDORDAVIOCityCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row, fills it from six values and adds it, returning the row now in the
            ''' table. The values go in position order, so for example ("C1", "Ipoh", "S1", "MY", a
            ''' date, "admin") sets qCityID, CityName, qStateID, qCountryID, KeyInDate and KeyInBy
            ''' in that order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOCityCalsavoRow(ByVal qCityID As String, ByVal CityName As String, ByVal qStateID As String, ByVal qCountryID As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOCityCalsavoRow
                Dim rowaaDORDAVIOCityCalsavoRow As aaDORDAVIOCityCalsavoRow = CType(Me.NewRow,aaDORDAVIOCityCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qCityID, CityName, qStateID, qCountryID, KeyInDate, KeyInBy}
                ' Setting ItemArray converts each value to its column's type before the row joins
                ' the table. A value that cannot be converted throws here, and the table is left
                ' unchanged.
                rowaaDORDAVIOCityCalsavoRow.ItemArray = columnValuesArray
                ' If a key or unique constraint covers the three ID columns, adding a second row
                ' with the same IDs throws a ConstraintException, and the new row is not kept.
                Me.Rows.Add(rowaaDORDAVIOCityCalsavoRow)
                Return rowaaDORDAVIOCityCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCityIDqStateIDqCountryID(ByVal qCityID As String, ByVal qStateID As String, ByVal qCountryID As String) As aaDORDAVIOCityCalsavoRow
                ' Rows.Find needs a primary key on the table and throws a
                ' MissingPrimaryKeyException without one. The three values are matched in key
                ' column order, qCityID then qStateID then qCountryID. Passing ("C1", "S1", "MY")
                ' returns the row holding those IDs, or Nothing when there is no match.
                Return CType(Me.Rows.Find(New Object() {qCityID, qStateID, qCountryID}),aaDORDAVIOCityCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the table's structure but not its rows. InitVars then points
            ''' the copy's column fields at the copy's own columns, so the typed properties on the
            ''' returned table refer to columns of that table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As aaDORDAVIOCityCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOCityCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
        End Class
        
    End Class
    
End Namespace
