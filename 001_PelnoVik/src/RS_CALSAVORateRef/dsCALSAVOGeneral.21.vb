' Typed row classes give named, typed access to the columns of several tables in the
' dsCALSAVOGeneral DataSet. When a DataTable builds a row through a DataRowBuilder, the row casts
' its owning table to the matching typed table and keeps that reference. Each property then reads
' or writes its cell through that table's DataColumn object with the DataRow indexer. Getters
' convert the stored Object with CType, and most have no handler, so a DBNull cell throws
' InvalidCastException. The _ReportWizardTree and paaDORDAVIORptTypeSelectByAssociateByRptType
' rows wrap some casts and rethrow StrongTypingException, and pair several of those columns with
' IsXNull and SetXNull methods that callers use to test or clear a cell before reading it.
Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOEmailAddCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Reads and writes the EmailAdd cell through the row's typed table field. The indexer
            ''' returns the default version of the cell: the proposed value while the row is inside
            ''' BeginEdit, otherwise the current value. Reading a deleted row throws
            ''' DeletedRowInaccessibleException before the cast is reached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EmailAdd() As String
                Get
                    ' The lookup uses the DataColumn object rather than a column name, so no name
                    ' search is needed and the reference stays valid if the column is renamed. A
                    ' DBNull cell makes this cast throw InvalidCastException, because no catch
                    ' converts it.
                    Return CType(Me(Me.tableaaDORDAVIOEmailAddCalsavo.EmailAddColumn),String)
                End Get
                Set
                    ' The indexer converts value to the column's DataType and validates it before
                    ' storing. A value that cannot be stored throws ArgumentException. Inside
                    ' BeginEdit, only the proposed version changes until EndEdit.
                    Me(Me.tableaaDORDAVIOEmailAddCalsavo.EmailAddColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date is a value type with no null form, so this property cannot represent an empty
            ''' cell. A DBNull cell throws InvalidCastException on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableaaDORDAVIOEmailAddCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    ' Assigning Nothing to a Date gives Date.MinValue, not DBNull. Through this
                    ' property, the cell can only be cleared by writing DBNull.Value to the
                    ' indexer directly.
                    Me(Me.tableaaDORDAVIOEmailAddCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' KeyInBy is read as stored text with no null check. A row loaded with DBNull
                    ' in this column throws when this getter runs.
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
            ''' Assigned once in the constructor and never reassigned here. Each of the six
            ''' properties of this row uses it to find its DataColumn.
            ''' </summary>
            Private tableaaDORDAVIOGrpValidationCalsavo As aaDORDAVIOGrpValidationCalsavoDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The DataRowBuilder is supplied by the owning DataTable when it creates a row.
                ' The base constructor attaches the row to that table, so Me.Table is already set
                ' when the next statement casts it.
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the row belongs to any table other than
                ' aaDORDAVIOGrpValidationCalsavoDataTable. Keeping the typed table here lets each property
                ' reach its column object without casting again.
                Me.tableaaDORDAVIOGrpValidationCalsavo = CType(Me.Table,aaDORDAVIOGrpValidationCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' qFieldName and qValidGroup are plain string cells read without a null check. A
            ''' caller that may meet DBNull should test IsNull on the column object before reading
            ''' either one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFieldName() As String
                Get
                    ' Conversions.ToString handles the boxed cell. A String cell comes back
                    ' unchanged, and DBNull throws InvalidCastException.
                    Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.qFieldNameColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOGrpValidationCalsavo.qFieldNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same access pattern as qFieldName. The value is returned exactly as stored, with no
            ''' trimming or case change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qValidGroup() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.qValidGroupColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOGrpValidationCalsavo.qValidGroupColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Sequence is returned as an Integer by converting the boxed cell with
            ''' Conversions.ToInteger. A stored 7 returns 7. A stored Long above 2147483647 would
            ''' throw OverflowException, and DBNull throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Sequence() As Integer
                Get
                    Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.SequenceColumn),Integer)
                End Get
                Set
                    ' The property type is Integer, so this setter cannot clear the cell to
                    ' DBNull. Any Integer is accepted here, and the column's own constraints
                    ' decide whether the store succeeds.
                    Me(Me.tableaaDORDAVIOGrpValidationCalsavo.SequenceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    ' Description has no DBNull handling, unlike the Description column of
                    ' paaDORDAVIORptTypeSelectByAssociateByRptTypeRow, which rethrows
                    ' StrongTypingException.
                    Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOGrpValidationCalsavo.DescriptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' The boxed DateTime in the cell is unboxed by Conversions.ToDate. A DBNull
                    ' cell throws InvalidCastException because Date has no null value.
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
                    ' KeyInBy is returned as the stored string. Its reads and writes go through
                    ' the same typed table field as the other five properties of this row.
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
            ''' Typed table reference used by each of this row's six properties to reach its
            ''' DataColumn. It is set in the constructor below.
            ''' </summary>
            Private tableaaDORDAVIOSendTrusteeRepCalsavo As aaDORDAVIOSendTrusteeRepCalsavoDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The row caches its typed table once at creation. If the table is not an
                ' aaDORDAVIOSendTrusteeRepCalsavoDataTable, the cast throws and no row is made.
                Me.tableaaDORDAVIOSendTrusteeRepCalsavo = CType(Me.Table,aaDORDAVIOSendTrusteeRepCalsavoDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRepID() As String
                Get
                    ' The value is returned as stored text. A DBNull cell surfaces as
                    ' InvalidCastException, because no catch is present.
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
                    ' qTrusteeCode is a string cell read and written through the cached column
                    ' object, with no null test.
                    Return CType(Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.qTrusteeCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.qTrusteeCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RepParaneter is kept and returned as one string. Nothing here splits or parses it,
            ''' so any structure inside it is left to the caller.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FileName() As String
                Get
                    ' FileName is returned exactly as stored. No path normalisation or existence
                    ' check happens in this getter.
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
                    ' A DBNull cell throws InvalidCastException here, since the target type Date
                    ' cannot hold a null.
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
                    ' Same pattern as the other string cells of this row: a direct indexer read
                    ' followed by Conversions.ToString.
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
            ''' Held so that this row's seven properties can address their columns without casting
            ''' Me.Table on every access.
            ''' </summary>
            Private tableaaDORDAVIOTrusteeEmailCalsavo As aaDORDAVIOTrusteeEmailCalsavoDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast runs once, right after the base constructor has bound the row to its
                ' table. A table of any other type makes it throw InvalidCastException, so the row
                ' is never handed back to the caller.
                Me.tableaaDORDAVIOTrusteeEmailCalsavo = CType(Me.Table,aaDORDAVIOTrusteeEmailCalsavoDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrusteeCode() As String
                Get
                    ' qTrusteeCode on this row uses the same column name as the send-trustee row,
                    ' but it is a separate column of a separate table and is read independently.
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
                    ' TrusteeName is returned as stored. A DBNull cell throws InvalidCastException
                    ' on read.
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
                    ' TrusteeDesc follows the same read path as TrusteeName and has no null
                    ' handling of its own.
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
                    ' TrusteeEmail is returned as one string, with no splitting or format check
                    ' here.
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
                    ' Recipients is read as a single string value. Any list structure inside it is
                    ' not interpreted by this getter.
                    Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.RecipientsColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.RecipientsColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' The Date conversion throws for DBNull, and the setter below cannot write
                    ' DBNull, because Date has no null form.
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
                    ' KeyInBy is read through the cached column object like the other six
                    ' properties of this row.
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
            ''' Set in the constructor. This class declares no column properties, so its cells are
            ''' reached only through the inherited DataRow members such as the indexer and
            ''' ItemArray.
            ''' </summary>
            Private tableGeneralLookUp As GeneralLookUpDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast fails with InvalidCastException if the building table is not a
                ' GeneralLookUpDataTable, so every GeneralLookUpRow belongs to that table type.
                Me.tableGeneralLookUp = CType(Me.Table,GeneralLookUpDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class paaDORDAVIORepWizLookUpRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table reference set at construction. As with GeneralLookUpRow, this class has
            ''' no typed column properties of its own.
            ''' </summary>
            Private tablepaaDORDAVIORepWizLookUp As paaDORDAVIORepWizLookUpDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast ties the row to paaDORDAVIORepWizLookUpDataTable when the row is built.
                ' A mismatched table throws before the row exists.
                Me.tablepaaDORDAVIORepWizLookUp = CType(Me.Table,paaDORDAVIORepWizLookUpDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Cached table used by qRepID and RepDesc to reach their columns.
            ''' </summary>
            Private tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID = CType(Me.Table,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRepID() As String
                Get
                    ' qRepID is returned as stored, with no null check. A DBNull cell throws
                    ' InvalidCastException.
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
                    ' RepDesc follows the same path as qRepID.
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
            ''' Cached typed table for all six column properties and the five IsNull/SetNull pairs
            ''' of this row.
            ''' </summary>
            Private table_ReportWizardTree As _ReportWizardTreeDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.table_ReportWizardTree = CType(Me.Table,_ReportWizardTreeDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AWT_ID() As Integer
                Get
                    ' AWT_ID is the only column of this row read without a catch and without
                    ' IsNull/SetNull helpers, so a DBNull cell throws a bare InvalidCastException
                    ' here.
                    Return CType(Me(Me.table_ReportWizardTree.AWT_IDColumn),Integer)
                End Get
                Set
                    Me(Me.table_ReportWizardTree.AWT_IDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AWT_Title() As String
                Get
                    ' Any InvalidCastException from the cast is caught and rethrown as
                    ' StrongTypingException with a message naming the column and table. The
                    ' original exception is kept as InnerException.
                    Try 
                        Return CType(Me(Me.table_ReportWizardTree.AWT_TitleColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message reports DBNull for every InvalidCastException this catch
                        ' receives. Callers avoid the exception by testing IsAWT_TitleNull first.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_Title' in table '_ReportWizardTree' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_ReportWizardTree.AWT_TitleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Example: a cell holding 3 returns 3. After SetAWT_IconNull, IsAWT_IconNull returns
            ''' True and this getter throws StrongTypingException. Assigning AWT_Icon = 2 then makes
            ''' IsAWT_IconNull return False again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AWT_Icon() As Integer
                Get
                    Try 
                        ' Conversions.ToInteger converts the boxed value. DBNull makes it throw
                        ' InvalidCastException, which the catch below converts.
                        Return CType(Me(Me.table_ReportWizardTree.AWT_IconColumn),Integer)
                    Catch e As Global.System.InvalidCastException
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
                    ' AWT_ToolTip uses the same wrapped cast as AWT_Title. A null cell is reported
                    ' as StrongTypingException, not as InvalidCastException.
                    Try 
                        Return CType(Me(Me.table_ReportWizardTree.AWT_ToolTipColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_ToolTip' in table '_ReportWizardTree' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_ReportWizardTree.AWT_ToolTipColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AWT_AWT_ID is an Integer cell that may hold DBNull. Check IsAWT_AWT_IDNull before
            ''' reading, because the getter throws instead of returning a sentinel number.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AWT_AWT_ID() As Integer
                Get
                    Try 
                        ' The cast either yields the stored integer or throws
                        ' InvalidCastException, which the catch below rethrows as
                        ' StrongTypingException.
                        Return CType(Me(Me.table_ReportWizardTree.AWT_AWT_IDColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_AWT_ID' in table '_ReportWizardTree' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_ReportWizardTree.AWT_AWT_IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AWT_AW_ID is a string cell, even though AWT_ID and AWT_AWT_ID are Integer cells.
            ''' Comparisons against those columns need an explicit conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AWT_AW_ID() As String
                Get
                    Try 
                        ' DBNull in this cell causes the InvalidCastException that the catch below
                        ' turns into StrongTypingException.
                        Return CType(Me(Me.table_ReportWizardTree.AWT_AW_IDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_AW_ID' in table '_ReportWizardTree' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_ReportWizardTree.AWT_AW_IDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAWT_TitleNull() As Boolean
                ' DataRow.IsNull tests the default version of the cell and returns True only when
                ' it holds DBNull. An empty string returns False.
                Return Me.IsNull(Me.table_ReportWizardTree.AWT_TitleColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAWT_TitleNull()
                ' Writing Convert.DBNull goes through the same indexer setter as a normal value.
                ' The column's AllowDBNull setting and change events apply to it, and the next
                ' AWT_Title read throws until a real value is assigned.
                Me(Me.table_ReportWizardTree.AWT_TitleColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAWT_IconNull() As Boolean
                ' Returns True when AWT_Icon holds DBNull. This is the only way to check for a
                ' null icon without catching StrongTypingException.
                Return Me.IsNull(Me.table_ReportWizardTree.AWT_IconColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAWT_IconNull()
                ' Clears AWT_Icon to DBNull. The Integer property cannot do this, because Integer
                ' has no null form.
                Me(Me.table_ReportWizardTree.AWT_IconColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAWT_ToolTipNull() As Boolean
                ' A True result means reading AWT_ToolTip would throw StrongTypingException.
                Return Me.IsNull(Me.table_ReportWizardTree.AWT_ToolTipColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAWT_ToolTipNull()
                ' Clears the tooltip cell to DBNull, subject to the column's AllowDBNull setting.
                Me(Me.table_ReportWizardTree.AWT_ToolTipColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAWT_AWT_IDNull() As Boolean
                ' Test this before reading AWT_AWT_ID. A True result means the getter would throw
                ' rather than return a number.
                Return Me.IsNull(Me.table_ReportWizardTree.AWT_AWT_IDColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAWT_AWT_IDNull()
                ' Sets AWT_AWT_ID to DBNull. Assigning any Integer through the property afterwards
                ' makes IsAWT_AWT_IDNull return False again.
                Me(Me.table_ReportWizardTree.AWT_AWT_IDColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAWT_AW_IDNull() As Boolean
                ' Returns True when AWT_AW_ID holds DBNull. An empty string in that cell returns
                ' False.
                Return Me.IsNull(Me.table_ReportWizardTree.AWT_AW_IDColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAWT_AW_IDNull()
                ' Clears AWT_AW_ID to DBNull through the row indexer, with the same validation and
                ' events as any other write.
                Me(Me.table_ReportWizardTree.AWT_AW_IDColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIORptTypeCALSAVORow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table reference used by qRptType, vaDesc and vaAssociate. It is set once at
            ''' construction.
            ''' </summary>
            Private tableaaDORDAVIORptTypeCALSAVO As aaDORDAVIORptTypeCALSAVODataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableaaDORDAVIORptTypeCALSAVO = CType(Me.Table,aaDORDAVIORptTypeCALSAVODataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptType() As String
                Get
                    ' Unlike the qRptType column of paaDORDAVIORptTypeSelectByAssociateByRptTypeRow,
                    ' this getter has no catch. A DBNull here surfaces as InvalidCastException.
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
                    ' vaDesc is returned as stored text. A DBNull cell throws
                    ' InvalidCastException.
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
                    ' vaAssociate has no null handling. Rows whose cell holds DBNull throw on
                    ' read.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast binds this row to
                ' paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable. Each property and null
                ' helper below reads its column through the stored reference.
                Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType = CType(Me.Table,paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptType() As String
                Get
                    Try 
                        ' A DBNull cell throws InvalidCastException here. The catch turns it into
                        ' StrongTypingException naming qRptType. IsqRptTypeNull lets a caller
                        ' check first.
                        Return CType(Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.qRptTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qRptType' in table 'paaDORDAVIORptTypeSelectByAssociateByRptType' is" & _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.qRptTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Try 
                        ' Description wraps its cast the same way as qRptType. Any
                        ' InvalidCastException is rethrown as StrongTypingException with the
                        ' original as InnerException.
                        Return CType(Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.DescriptionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'paaDORDAVIORptTypeSelectByAssociateByRptType" & _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.DescriptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TableName() As String
                Get
                    Try 
                        ' The TableName getter turns a failed cast into StrongTypingException. To
                        ' test for a null cell without catching, call IsNull on TableNameColumn.
                        Return CType(Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.TableNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TableName' in table 'paaDORDAVIORptTypeSelectByAssociateByRptType'" & _ 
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
                ' True only when qRptType holds DBNull in the default row version. Reading
                ' qRptType in that state throws StrongTypingException.
                Return Me.IsNull(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.qRptTypeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqRptTypeNull()
                ' Stores DBNull in qRptType. A later read through the property throws until a
                ' string is assigned again.
                Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.qRptTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
        End Class
        
    End Class
    
End Namespace
