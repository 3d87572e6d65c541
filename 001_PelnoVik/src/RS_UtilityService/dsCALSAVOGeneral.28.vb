' Defines typed DataRow subclasses nested in the dsCALSAVOGeneral DataSet, so callers read and
' write cells through named, typed properties instead of the untyped indexer. Each row class
' reaches its column objects through a typed reference to its owning table, and every accessor
' passes that column object as the key to the base DataRow indexer. Getters convert the stored
' Object with CType, so a DBNull cell fails the cast. Two row classes add IsXNull and SetXNull
' pairs, and their guarded getters turn that failure into a StrongTypingException. Callers should
' test IsXNull before reading a column that can hold DBNull.
Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOEmailAddCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Reads and writes the EmailAdd cell through the base DataRow indexer, keyed by the
            ''' column object from the owning typed table. The getter has no catch block and this
            ''' row has no IsNull companion, so a DBNull cell raises the raw InvalidCastException
            ''' from CType.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EmailAdd() As String
                Get
                    ' The indexer returns Object and CType converts it to String. A cell holding
                    ' any text comes back unchanged, while DBNull.Value cannot be cast and throws.
                    Return CType(Me(Me.tableaaDORDAVIOEmailAddCalsavo.EmailAddColumn),String)
                End Get
                Set
                    ' Assignment goes through the DataRow indexer. The indexer checks the value
                    ' against the column's type, read-only and null rules, and raises the table's
                    ' ColumnChanging and ColumnChanged events before the row's value changes.
                    Me(Me.tableaaDORDAVIOEmailAddCalsavo.EmailAddColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Date column: CType unboxes the stored DateTime. Because Date is a value type, a
            ''' DBNull cell cannot be represented and the read throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableaaDORDAVIOEmailAddCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    ' The Date is boxed into the indexer as given; no time-zone or date-part
                    ' adjustment happens in this setter.
                    Me(Me.tableaaDORDAVIOEmailAddCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' Same unguarded String read as EmailAdd: a DBNull cell throws instead of
                    ' returning Nothing.
                    Return CType(Me(Me.tableaaDORDAVIOEmailAddCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOEmailAddCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIOGrpValidationCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed reference to the owning table, set once in the constructor. Every property
            ''' below reads its column objects through it, so it must be assigned before any
            ''' accessor runs.
            ''' </summary>
            Private tableaaDORDAVIOGrpValidationCalsavo As aaDORDAVIOGrpValidationCalsavoDataTable
            
            ''' <summary>
            ''' The owning DataTable supplies the DataRowBuilder when it creates a row, for example
            ''' through NewRow. Friend keeps code in other assemblies from calling this constructor
            ''' directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Me.Table is available only after MyBase.New has attached the row to its
                ' builder's table, which is why the cast follows the base call. Caching the result
                ' avoids a cast on every property access.
                Me.tableaaDORDAVIOGrpValidationCalsavo = CType(Me.Table,aaDORDAVIOGrpValidationCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' All six properties of this row share one pattern: the getter casts the indexer's
            ''' Object to the declared type and the setter assigns through the indexer. None guards
            ''' DBNull, so a null cell raises InvalidCastException on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFieldName() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.qFieldNameColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOGrpValidationCalsavo.qFieldNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qValidGroup() As String
                Get
                    ' Returns the qValidGroup text as stored; this class does no grouping or
                    ' lookup with it.
                    Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.qValidGroupColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOGrpValidationCalsavo.qValidGroupColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Sequence() As Integer
                Get
                    ' CType from Object to Integer follows Visual Basic conversion rules. A stored
                    ' Int32 such as 3 comes back as 3, while DBNull throws because Integer has no
                    ' null form.
                    Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.SequenceColumn),Integer)
                End Get
                Set
                    ' Any integer is accepted here. This class enforces no ordering or uniqueness
                    ' of Sequence values; only constraints set on the column or table apply.
                    Me(Me.tableaaDORDAVIOGrpValidationCalsavo.SequenceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.DescriptionColumn),String)
                End Get
                Set
                    ' Writes the Description text; a value of the wrong type is rejected by the
                    ' column's conversion inside the indexer, not by this setter.
                    Me(Me.tableaaDORDAVIOGrpValidationCalsavo.DescriptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Same unboxing as the other KeyInDate getters; a DBNull cell throws
                    ' InvalidCastException.
                    Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOGrpValidationCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOGrpValidationCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIOSendTrusteeRepCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Set once by the constructor below and read by every accessor in this row to find its
            ''' columns.
            ''' </summary>
            Private tableaaDORDAVIOSendTrusteeRepCalsavo As aaDORDAVIOSendTrusteeRepCalsavoDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Cached once for all accessors. The cast throws InvalidCastException if the
                ' builder's table is not an aaDORDAVIOSendTrusteeRepCalsavoDataTable.
                Me.tableaaDORDAVIOSendTrusteeRepCalsavo = CType(Me.Table,aaDORDAVIOSendTrusteeRepCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' Like every accessor in this row, the getter has no DBNull guard and no IsNull pair
            ''' exists here, so reading a null qRepID throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRepID() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.qRepIDColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.qRepIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrusteeCode() As String
                Get
                    ' Returns qTrusteeCode as stored, with no trimming or case change.
                    Return CType(Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.qTrusteeCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.qTrusteeCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads and writes the RepParaneter column as a single String. The value passes
            ''' through unchanged, with no parsing or splitting here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RepParaneter() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.RepParaneterColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.RepParaneterColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FileName is only stored and returned. Nothing here checks that the string forms a
            ''' valid path or that the file exists.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FileName() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.FileNameColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.FileNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' A DBNull KeyInDate cell cannot unbox to Date and makes this read throw.
                    Return CType(Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIOTrusteeEmailCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table reference for the trustee-email row. The constructor fills it, and all
            ''' seven accessors below depend on it.
            ''' </summary>
            Private tableaaDORDAVIOTrusteeEmailCalsavo As aaDORDAVIOTrusteeEmailCalsavoDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder's table is not an
                ' aaDORDAVIOTrusteeEmailCalsavoDataTable.
                Me.tableaaDORDAVIOTrusteeEmailCalsavo = CType(Me.Table,aaDORDAVIOTrusteeEmailCalsavoDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrusteeCode() As String
                Get
                    ' No IsNull pair exists in this row, so callers that may meet a null
                    ' qTrusteeCode must check with the inherited DataRow.IsNull before reading.
                    Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.qTrusteeCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.qTrusteeCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrusteeName() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.TrusteeNameColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.TrusteeNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrusteeDesc() As String
                Get
                    ' TrusteeDesc text is returned as stored; a DBNull cell throws on the cast.
                    Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.TrusteeDescColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.TrusteeDescColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrusteeEmail() As String
                Get
                    ' TrusteeEmail is held as plain text. No format check on the address happens
                    ' in this getter or its setter.
                    Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.TrusteeEmailColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.TrusteeEmailColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Recipients() As String
                Get
                    ' Recipients is stored as one String. This class treats it as opaque and never
                    ' splits it into separate entries.
                    Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.RecipientsColumn),String)
                End Get
                Set
                    ' Writing Recipients replaces the whole string in one step, going through the
                    ' same indexer validation and change events as the other setters.
                    Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.RecipientsColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' Same unguarded String cast as the other KeyInBy getters.
                    Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class GeneralLookUpRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Only the constructor sets this reference, and this class declares no typed column
            ''' accessors. Callers therefore read its cells through the inherited DataRow indexer.
            ''' </summary>
            Private tableGeneralLookUp As GeneralLookUpDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast runs after the base constructor because only then does Me.Table point
                ' at the row's table. A table of another type makes it fail.
                Me.tableGeneralLookUp = CType(Me.Table,GeneralLookUpDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class paaDORDAVIORepWizLookUpRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Assigned in the constructor; this row class exposes no typed properties that read
            ''' it.
            ''' </summary>
            Private tablepaaDORDAVIORepWizLookUp As paaDORDAVIORepWizLookUpDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder's table is not a
                ' paaDORDAVIORepWizLookUpDataTable.
                Me.tablepaaDORDAVIORepWizLookUp = CType(Me.Table,paaDORDAVIORepWizLookUpDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table reference used by the two accessors below to find qRepIDColumn and
            ''' RepDescColumn.
            ''' </summary>
            Private tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Me.Table is set by MyBase.New, so the typed cast must come after it. A
                ' mismatched table type throws InvalidCastException here rather than on a later
                ' property access.
                Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID = CType(Me.Table,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRepID() As String
                Get
                    ' Unguarded String read: a DBNull qRepID throws InvalidCastException because
                    ' this row has no IsNull pair.
                    Return CType(Me(Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID.qRepIDColumn),String)
                End Get
                Set
                    Me(Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID.qRepIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RepDesc() As String
                Get
                    ' RepDesc is returned as stored; the same DBNull rule as qRepID applies.
                    Return CType(Me(Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID.RepDescColumn),String)
                End Get
                Set
                    Me(Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID.RepDescColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _ReportWizardTreeRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table reference that every accessor and every IsNull and SetNull method in
            ''' this row uses to find its column objects.
            ''' </summary>
            Private table_ReportWizardTree As _ReportWizardTreeDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Follows MyBase.New because Me.Table is assigned by the base constructor from the
                ' builder.
                Me.table_ReportWizardTree = CType(Me.Table,_ReportWizardTreeDataTable)
            End Sub
            
            ''' <summary>
            ''' Unlike the other getters in this row, AWT_ID has no Try block and no IsNull pair. A
            ''' DBNull here therefore surfaces as a plain InvalidCastException rather than a
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AWT_ID() As Integer
                Get
                    Return CType(Me(Me.table_ReportWizardTree.AWT_IDColumn),Integer)
                End Get
                Set
                    ' Writes the Integer key. Any uniqueness or primary-key constraint on the
                    ' table is checked by the indexer, not by this setter.
                    Me(Me.table_ReportWizardTree.AWT_IDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AWT_Title() As String
                Get
                    ' Catching InvalidCastException turns a DBNull read into a
                    ' StrongTypingException and keeps the original exception as InnerException.
                    ' Example: with DBNull in AWT_Title, IsAWT_TitleNull returns True and reading
                    ' AWT_Title throws.
                    Try 
                        Return CType(Me(Me.table_ReportWizardTree.AWT_TitleColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message names DBNull because a failed cast of this column's value is
                        ' the case this Catch handles.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_Title' in table '_ReportWizardTree' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' To clear the cell, call SetAWT_TitleNull; this setter expects a String
                    ' value.
                    Me(Me.table_ReportWizardTree.AWT_TitleColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AWT_Icon() As Integer
                Get
                    Try 
                        ' Example: a stored 7 returns 7. A DBNull cell fails the CType to Integer,
                        ' because Integer has no null value, and control moves to the Catch below.
                        Return CType(Me(Me.table_ReportWizardTree.AWT_IconColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        ' Wraps the cast failure so callers see one exception type for a null
                        ' AWT_Icon, with the InvalidCastException kept as InnerException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_Icon' in table '_ReportWizardTree' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_ReportWizardTree.AWT_IconColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AWT_ToolTip() As String
                Get
                    Try 
                        ' Same guarded pattern as AWT_Title: test IsAWT_ToolTipNull first, since a
                        ' DBNull tooltip throws StrongTypingException.
                        Return CType(Me(Me.table_ReportWizardTree.AWT_ToolTipColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_ToolTip' in table '_ReportWizardTree' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_ReportWizardTree.AWT_ToolTipColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AWT_AWT_ID() As Integer
                Get
                    Try 
                        ' AWT_AWT_ID is read as Integer. A row whose cell holds DBNull makes this
                        ' getter throw, so IsAWT_AWT_IDNull should be checked first.
                        Return CType(Me(Me.table_ReportWizardTree.AWT_AWT_IDColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_AWT_ID' in table '_ReportWizardTree' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Storing an Integer here replaces any DBNull previously set by
                    ' SetAWT_AWT_IDNull.
                    Me(Me.table_ReportWizardTree.AWT_AWT_IDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AWT_AW_ID() As String
                Get
                    Try 
                        ' AWT_AW_ID is typed String here, while AWT_ID and AWT_AWT_ID are Integer.
                        ' The guarded cast therefore fails only on DBNull, never on text content.
                        Return CType(Me(Me.table_ReportWizardTree.AWT_AW_IDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_AW_ID' in table '_ReportWizardTree' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_ReportWizardTree.AWT_AW_IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DataRow.IsNull checks the current value for DBNull without casting, so it never
            ''' throws the StrongTypingException that the AWT_Title getter raises.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAWT_TitleNull() As Boolean
                Return Me.IsNull(Me.table_ReportWizardTree.AWT_TitleColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAWT_TitleNull()
                ' Convert.DBNull is the same object as DBNull.Value. After this call
                ' IsAWT_TitleNull returns True. The indexer throws NoNullAllowedException if the
                ' column disallows nulls.
                Me(Me.table_ReportWizardTree.AWT_TitleColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAWT_IconNull() As Boolean
                ' Checks the AWT_Icon cell for DBNull; a True result means reading AWT_Icon would
                ' throw.
                Return Me.IsNull(Me.table_ReportWizardTree.AWT_IconColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAWT_IconNull()
                ' Stores DBNull in AWT_Icon, the only null form an Integer column can hold.
                Me(Me.table_ReportWizardTree.AWT_IconColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAWT_ToolTipNull() As Boolean
                ' Lets callers avoid the StrongTypingException of the AWT_ToolTip getter by
                ' testing first.
                Return Me.IsNull(Me.table_ReportWizardTree.AWT_ToolTipColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAWT_ToolTipNull()
                ' Clears the tooltip to DBNull, which is distinct from storing an empty String.
                Me(Me.table_ReportWizardTree.AWT_ToolTipColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAWT_AWT_IDNull() As Boolean
                ' True when AWT_AWT_ID holds DBNull, which the Integer getter cannot return.
                Return Me.IsNull(Me.table_ReportWizardTree.AWT_AWT_IDColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAWT_AWT_IDNull()
                ' Sets AWT_AWT_ID to DBNull through the same indexer path as the setters, so
                ' change events and null rules apply.
                Me(Me.table_ReportWizardTree.AWT_AWT_IDColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAWT_AW_IDNull() As Boolean
                ' Reports whether the String column AWT_AW_ID holds DBNull; an empty String gives
                ' False.
                Return Me.IsNull(Me.table_ReportWizardTree.AWT_AW_IDColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAWT_AW_IDNull()
                ' Stores DBNull in AWT_AW_ID; afterwards IsAWT_AW_IDNull returns True and the
                ' getter throws.
                Me(Me.table_ReportWizardTree.AWT_AW_IDColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIORptTypeCALSAVORow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table reference for the three report-type accessors below.
            ''' </summary>
            Private tableaaDORDAVIORptTypeCALSAVO As aaDORDAVIORptTypeCALSAVODataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder's table is not an
                ' aaDORDAVIORptTypeCALSAVODataTable.
                Me.tableaaDORDAVIORptTypeCALSAVO = CType(Me.Table,aaDORDAVIORptTypeCALSAVODataTable)
            End Sub
            
            ''' <summary>
            ''' This row's three String getters have no Try block and no IsNull pairs, so a DBNull
            ''' in qRptType, vaDesc or vaAssociate throws InvalidCastException directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptType() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptTypeCALSAVO.qRptTypeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptTypeCALSAVO.qRptTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaDesc() As String
                Get
                    ' Returns vaDesc as stored; the same DBNull rule applies.
                    Return CType(Me(Me.tableaaDORDAVIORptTypeCALSAVO.vaDescColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptTypeCALSAVO.vaDescColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaAssociate() As String
                Get
                    ' vaAssociate is read as plain text, with no lookup against other rows here.
                    Return CType(Me(Me.tableaaDORDAVIORptTypeCALSAVO.vaAssociateColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptTypeCALSAVO.vaAssociateColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class paaDORDAVIORptTypeSelectByAssociateByRptTypeRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Assigned by the constructor and read by the three guarded getters and the IsNull and
            ''' SetNull pair below.
            ''' </summary>
            Private tablepaaDORDAVIORptTypeSelectByAssociateByRptType As paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The typed cast must run after MyBase.New, since the base constructor sets
                ' Me.Table from the builder.
                Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType = CType(Me.Table,paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptType() As String
                Get
                    ' Guarded read: DBNull in qRptType becomes a StrongTypingException. Use
                    ' IsqRptTypeNull to test without catching.
                    Try 
                        Return CType(Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.qRptTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message is joined from two literals with a line continuation; at run
                        ' time it reads as one sentence.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qRptType' in table 'paaDORDAVIORptTypeSelectByAssociateByRptType' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.qRptTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Description and TableName wrap cast failures like qRptType but have no IsNull or
            ''' SetNull pair in this class. Callers can test them with the inherited DataRow.IsNull
            ''' on the column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.DescriptionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'paaDORDAVIORptTypeSelectByAssociateByRptType'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.DescriptionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TableName here is a column value of this row, distinct from the TableName of the
            ''' owning DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TableName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.TableNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Same wrapping as the other guarded getters: the InvalidCastException
                        ' becomes InnerException of the StrongTypingException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TableName' in table 'paaDORDAVIORptTypeSelectByAssociateByRptType'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.TableNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqRptTypeNull() As Boolean
                ' Checks for DBNull without casting; True means reading qRptType would throw.
                Return Me.IsNull(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.qRptTypeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqRptTypeNull()
                ' Stores DBNull in qRptType through the indexer. If the column disallows nulls,
                ' this throws NoNullAllowedException instead.
                Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.qRptTypeColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
    End Class
    
End Namespace
