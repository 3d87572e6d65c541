Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOFundCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Each property in this row reads and writes through the row indexer with the DataColumn
        ''' object held by the table field, so no lookup by column name happens. The
        ''' DebuggerNonUserCode attribute makes the debugger step over these accessors when Just My
        ''' Code is on, so set breakpoints in the callers instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeRate() As Double
            Get
                ' Unlike ValidFrom and ValidTo, this getter has no Try wrapper and no IsNull
                ' helper. A DBNull here surfaces as a bare InvalidCastException.
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.PerfFeeRateColumn),Double)
            End Get
            Set
                ' Double is binary floating point, so a rate such as 0.1 is stored approximately.
                ' Compare rates with a tolerance rather than with =.
                Me(Me.tableaaDORDAVIOFundCalsavo.PerfFeeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter converts with CType, which uses the Visual Basic runtime conversions. If the
        ''' column holds a boxed number rather than a string, the result is the number's text rather
        ''' than an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseFundCode() As String
            Get
                ' This getter has no guard against DBNull. A missing fund code throws
                ' InvalidCastException, so test IsNull with BaseFundCodeColumn before reading a
                ' row whose fund code may be unset.
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.BaseFundCodeColumn),String)
            End Get
            Set
                ' The assignment is validated by the DataRow against the column's rules, such as
                ' read-only state, maximum length and constraints, so a bad value fails here
                ' rather than at save time. Inside BeginEdit the new value stays proposed until
                ' EndEdit.
                Me(Me.tableaaDORDAVIOFundCalsavo.BaseFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType to Integer accepts any value the runtime can convert. If the column stores a
        ''' Double, the value is rounded half to even: 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndAccIntCalc() As Integer
            Get
                ' A stored value outside the Integer range makes the conversion throw
                ' OverflowException. A DBNull throws InvalidCastException, because this getter has
                ' no null guard.
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.BndAccIntCalcColumn),Integer)
            End Get
            Set
                ' The boxed Integer is stored as it is. The column's own data type decides whether
                ' the DataRow accepts it unchanged or converts it on assignment.
                Me(Me.tableaaDORDAVIOFundCalsavo.BndAccIntCalcColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes follow the same rules as BndAccIntCalc: rounding applies to a
        ''' non-integer stored value, and OverflowException is thrown beyond the Integer range.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CPAccIntCalc() As Integer
            Get
                ' An unset value here throws InvalidCastException, so check IsNull with
                ' CPAccIntCalcColumn first when the column allows nulls.
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.CPAccIntCalcColumn),Integer)
            End Get
            Set
                ' As with every setter here, an Unchanged row turns Modified on assignment, even
                ' when the new value equals the old one.
                Me(Me.tableaaDORDAVIOFundCalsavo.CPAccIntCalcColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LicenseAgent is plain text with no format or length check in this accessor. Any limit
        ''' comes from the column definition and is enforced at assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicenseAgent() As String
            Get
                ' A DBNull value throws InvalidCastException here. This row offers no
                ' IsLicenseAgentNull helper, so use IsNull with LicenseAgentColumn instead.
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.LicenseAgentColumn),String)
            End Get
            Set
                ' Clearing the value needs an assignment of DBNull through the row indexer,
                ' because this row has no SetNull helper for this column.
                Me(Me.tableaaDORDAVIOFundCalsavo.LicenseAgentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValidFrom and ValidTo are full Date values and can carry a time of day. A period test
        ''' against a date-only boundary must account for that: a ValidTo at 00:00 excludes any
        ''' later time on that same day.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValidFrom() As Date
            Get
                ' Reading a DBNull makes the cast throw InvalidCastException. It is caught and
                ' rethrown as StrongTypingException with the original as inner exception. Call
                ' IsValidFromNull first whenever the date may be unset.
                Try 
                    ' CType unboxes a stored Date directly. If the column held a string, the
                    ' runtime would parse it with the current culture, so the same text could give
                    ' different dates on different machines.
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.ValidFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is translated, and the message always blames
                    ' DBNull. Any other failure of the cast passes through unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValidFrom' in table 'aaDORDAVIOFundCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                ' The property type cannot carry DBNull, so this setter can only store a real
                ' Date. Use SetValidFromNull to clear the column.
                Me(Me.tableaaDORDAVIOFundCalsavo.ValidFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Neither setter compares ValidTo with ValidFrom, so callers that need ValidFrom to be no
        ''' later than ValidTo must check the pair themselves before assigning.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValidTo() As Date
            Get
                ' Same pattern as ValidFrom: an unset end date surfaces as StrongTypingException,
                ' so check IsValidToNull before reading.
                Try 
                    ' When IsValidToNull is true, this line throws the cast error that the Catch
                    ' below turns into StrongTypingException.
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.ValidToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The inner exception keeps the original InvalidCastException for diagnosis.
                    ' Callers that catch only InvalidCastException will not see this error.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValidTo' in table 'aaDORDAVIOFundCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                ' Clearing ValidTo goes through SetValidToNull, not through this setter.
                Me(Me.tableaaDORDAVIOFundCalsavo.ValidToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LastAccCloseDate is the only date in this class without null helpers. Treat it as
        ''' required wherever this row is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastAccCloseDate() As Date
            Get
                ' This column has no IsNull or SetNull helper. A DBNull value throws
                ' InvalidCastException on read, and this setter cannot clear it.
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.LastAccCloseDateColumn),Date)
            End Get
            Set
                ' The setter takes a Date, so Nothing assigned from Visual Basic becomes the
                ' default Date value (midnight, January 1 of year 1) and never becomes DBNull.
                Me(Me.tableaaDORDAVIOFundCalsavo.LastAccCloseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the test to run before reading ValidFrom. It returns True only for DBNull, not
        ''' for the default Date value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValidFromNull() As Boolean
            ' IsNull tests the row's default version, so during an edit it reports the proposed
            ' value rather than the original one.
            Return Me.IsNull(Me.tableaaDORDAVIOFundCalsavo.ValidFromColumn)
        End Function
        
        ''' <summary>
        ''' This is the only way in this class to clear ValidFrom. If the column disallows nulls,
        ''' the DataRow rejects the DBNull with NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValidFromNull()
            ' The DBNull is written through the row indexer, so it behaves like any other
            ' assignment. An Unchanged row becomes Modified and the table's column-change events
            ' fire.
            Me(Me.tableaaDORDAVIOFundCalsavo.ValidFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This is the guard to run before reading ValidTo. A False result means the getter will
        ''' not raise its DBNull error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValidToNull() As Boolean
            ' Same default-version rule as IsValidFromNull.
            Return Me.IsNull(Me.tableaaDORDAVIOFundCalsavo.ValidToColumn)
        End Function
        
        ''' <summary>
        ''' This clears ValidTo. The same rules as SetValidFromNull apply to row state, change
        ''' events and columns that disallow nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValidToNull()
            ' Writing Convert.DBNull rather than Nothing stores a true database null, which
            ' IsValidToNull then reports as True.
            Me(Me.tableaaDORDAVIOFundCalsavo.ValidToColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each call looks up the relation by name twice and builds a new array of the current
        ''' child rows. Inside loops, hold the result in a local rather than calling again per
        ''' iteration.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetaaDORDAVIOFundGrpAssignCalsavoRows() As aaDORDAVIOFundGrpAssignCalsavoRow()
            ' The relation is looked up by name. An unknown name yields Nothing rather than an
            ' exception, so a renamed or removed relation makes this return an empty array instead
            ' of failing. Keep "FundCode1" in step with the relation defined on the dataset.
            If (Me.Table.ChildRelations("FundCode1") Is Nothing) Then
                ' An upper bound of -1 makes a zero-length array. Callers can loop over the result
                ' without a null check whether or not the relation exists.
                Return New aaDORDAVIOFundGrpAssignCalsavoRow(-1) {}
            Else
                ' The cast holds only if the child table builds its row array with the typed row
                ' class. A plain DataRow array would make it throw InvalidCastException.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FundCode1")),aaDORDAVIOFundGrpAssignCalsavoRow())
            End If
        End Function
        
        ''' <summary>
        ''' The returned array is a snapshot of the child rows at the time of the call. Child rows
        ''' added or removed afterwards do not appear in it until this method is called again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetaaAAAAMLAsdfRows() As aaAAAAMLAsdfRow()
            ' The name must match the relation between this table and aaAAAAMLAsdf exactly. Any
            ' mismatch silently gives an empty array, as for FundCode1.
            If (Me.Table.ChildRelations("FK_aaAAAAMLAsdf_aaDORDAVIOFundCalsavo1") Is Nothing) Then
                ' A zero-length array is returned so that a For Each over the result runs zero
                ' times instead of failing on Nothing.
                Return New aaAAAAMLAsdfRow(-1) {}
            Else
                ' GetChildRows with only a relation uses the rows' default version, so during an
                ' edit the child match is made on proposed key values.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_aaAAAAMLAsdf_aaDORDAVIOFundCalsavo1")),aaAAAAMLAsdfRow())
            End If
        End Function
        
        ''' <summary>
        ''' The children are found by this row's key values in the named relation. Changing the
        ''' parent key while children exist follows the relation's constraint rules, which are set
        ''' where the relation is defined.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetaaDORDAVIOAddressCalsavoRows() As aaDORDAVIOAddressCalsavoRow()
            ' Same silent empty-array rule applies if this relation name drifts from the dataset
            ' definition.
            If (Me.Table.ChildRelations("FK_aaDORDAVIOAddressCalsavo_aaDORDAVIOFundCalsavo1") Is Nothing) Then
                ' The empty result looks the same as a parent that truly has no address rows.
                ' Callers cannot tell a missing relation from a childless parent.
                Return New aaDORDAVIOAddressCalsavoRow(-1) {}
            Else
                ' The typed array cast depends on the child table creating its rows as
                ' aaDORDAVIOAddressCalsavoRow instances, which it does through its own row
                ' factory.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_aaDORDAVIOAddressCalsavo_aaDORDAVIOFundCalsavo1")),aaDORDAVIOAddressCalsavoRow())
            End If
        End Function
        
        ''' <summary>
        ''' Child rows are fetched only through the relation. No filter on row state is applied here
        ''' beyond what GetChildRows does with the default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetaaDORDAVIOAmlaInvestmentCriteriaCalsavoRows() As aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow()
            ' Same silent empty-array rule applies if this relation name drifts from the dataset
            ' definition.
            If (Me.Table.ChildRelations("FK_aaDORDAVIOAmlaInvestmentCriteriaCalsavo_aaDORDAVIOFundCalsavo1") Is Nothing) Then
                ' An empty array is returned when the relation name is not found on this table, so
                ' a misspelled name gives no error.
                Return New aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow(-1) {}
            Else
                ' Both lookups use the same name string. When renaming the relation, change both
                ' places together or the lookup and the fetch will disagree.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_aaDORDAVIOAmlaInvestmentCriteriaCalsavo_aaDORDAVIOFundCalsavo1")),aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaDORDAVIOAmlaPrincipalCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Rows of this class are meant to come from the table's NewRow or from loading data, which
        ''' hand in the DataRowBuilder. The typed table reference kept here is what every property
        ''' below indexes through.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table, so Me.Table is only usable after
            ' this call. The constructor is Friend, so code outside the assembly cannot create
            ' rows with New.
            MyBase.New(rb)
            ' A builder from a table of another type makes this cast fail here, at construction,
            ' rather than at the first property read.
            Me.tableaaDORDAVIOAmlaPrincipalCalsavo = CType(Me.Table,aaDORDAVIOAmlaPrincipalCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' Each property below repeats one pattern: the getter casts the row indexer's value, and
        ''' the setter assigns through the same indexer using the column object from the typed
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Principal() As String
            Get
                ' None of the properties on this row check for null. A DBNull column throws
                ' InvalidCastException on read, so call IsNull with the column before reading any
                ' optional field.
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.PrincipalColumn),String)
            End Get
            Set
                ' No trimming or case change is applied. The text is stored exactly as given, so
                ' equality checks elsewhere see leading or trailing spaces.
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.PrincipalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PrincipalType is free text here. No allowed set of values is checked in this accessor,
        ''' so any validation must happen before assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrincipalType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.PrincipalTypeColumn),String)
            End Get
            Set
                ' An assignment that breaks a constraint on the table throws at once, leaving the
                ' previous value in place.
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.PrincipalTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Salutation, like the name parts that follow, is a separate column. Building a display
        ''' name means reading several properties, each of which may throw on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Salutation() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.SalutationColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.SalutationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Surname, Firstname and Othername are independent columns with no combined accessor.
        ''' Concatenating them needs an IsNull check on each part first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Surname() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.SurnameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.SurnameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty string and DBNull differ here: an empty string reads back as an empty string,
        ''' while DBNull throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Firstname() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.FirstnameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.FirstnameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Othername follows the same rule: a DBNull value throws on read, so test IsNull with
        ''' OthernameColumn before reading when the part may be missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Othername() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.OthernameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.OthernameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gender, MaritalStatus, Race, Nationality and Religion are all stored as unchecked text.
        ''' No code list is enforced in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Gender() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.GenderColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.GenderColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any mapping of these text values to codes happens outside this row. The accessor returns
        ''' the stored string exactly as it is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaritalStatus() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.MaritalStatusColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.MaritalStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Race() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.RaceColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.RaceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nationality is text, so a comparison between rows is an ordinal or culture string
        ''' comparison chosen by the caller, not a lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nationality() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.NationalityColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.NationalityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateOfBirth() As Date
            Get
                ' A Date property cannot carry DBNull, so an unset birth date can be neither read
                ' nor cleared through it. Test the column with IsNull first.
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.DateOfBirthColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.DateOfBirthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Religion has the same DBNull rule as the other strings in this row: the read throws
        ''' unless IsNull with ReligionColumn is false.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Religion() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.ReligionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.ReligionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AnnualIncome() As String
            Get
                ' Income is held as text, so ordering or comparing goes character by character:
                ' "9000" sorts after "10000". Convert to a number before any range test.
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.AnnualIncomeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.AnnualIncomeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SourceOfIncome is free text distinct from AnnualIncome. Nothing here links or checks the
        ''' two values together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceOfIncome() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.SourceOfIncomeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.SourceOfIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ICNumber() As String
            Get
                ' Held as text, so leading zeros and separators are kept exactly as stored.
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.ICNumberColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.ICNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Occupation is stored without validation. Length limits, if any, come only from the
        ''' column's MaxLength.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Occupation() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.OccupationColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.OccupationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tel and Mobile are text, so separators and a leading plus sign or zero are kept exactly.
        ''' Any comparison of numbers needs the same normalization applied to both sides.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tel() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TelColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mobile() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.MobileColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.MobileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Email address is not checked for format here. Whatever string is assigned is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmailColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Address, PostCode, City, State and Country form the first address set. The Mailing
        ''' properties below hold a second, independent set with the same five parts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.AddressColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.AddressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PostCode is text, so codes with leading zeros or letters are kept intact.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PostCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.PostCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.PostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property City() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.CityColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property State() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.StateColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Country() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.CountryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.CountryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Copying the main address into the mailing address means assigning all five Mailing
        ''' properties one by one. No single call copies the set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailingAddress() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.MailingAddressColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.MailingAddressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The mailing fields are separate columns. Changing Address does not update
        ''' MailingAddress, so the two sets can drift apart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailingPostCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.MailingPostCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.MailingPostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailingCity() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.MailingCityColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.MailingCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailingState() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.MailingStateColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.MailingStateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MailingCountry closes the second address set. Like the others, it throws on DBNull when
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailingCountry() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.MailingCountryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.MailingCountryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ComRegNo and the corporate fields that follow sit in the same row as the personal
        ''' fields. This class does not decide which group is filled for a given principal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComRegNo() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.ComRegNoColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.ComRegNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CorporateName is separate from the personal name columns. Code that shows a name must
        ''' choose which columns to read based on other data in the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorporateName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.CorporateNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.CorporateNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EntityType is unchecked text. Any logic that branches on it must handle unexpected
        ''' values itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EntityType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EntityTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EntityTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NatureOfBusiness() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.NatureOfBusinessColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.NatureOfBusinessColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Department is free text with the same DBNull rule: check IsNull with DepartmentColumn
        ''' before reading when it may be unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Department() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.DepartmentColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.DepartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InceptionDate() As Date
            Get
                ' As with DateOfBirth, an unset date throws InvalidCastException on read and
                ' cannot be cleared through this setter.
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.InceptionDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.InceptionDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CorporateStatus and CorporateIncomeSource are plain strings with no link to
        ''' InceptionDate or to each other in this accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorporateStatus() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.CorporateStatusColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.CorporateStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorporateIncomeSource() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.CorporateIncomeSourceColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.CorporateIncomeSourceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IncomeTaxNumber is held as text, so its exact stored formatting, including leading zeros
        ''' and separators, is preserved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncomeTaxNumber() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.IncomeTaxNumberColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.IncomeTaxNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Risk() As String
            Get
                ' Risk is text, so any ordering of levels is by string value, not by rank.
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.RiskColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.RiskColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RelevantLegalName is a separate column from CorporateName and the personal name parts.
        ''' Nothing here keeps them consistent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RelevantLegalName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.RelevantLegalNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.RelevantLegalNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BirthTown and BirthCountry are text columns and are not tied to Nationality or
        ''' DateOfBirth by this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BirthTown() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.BirthTownColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.BirthTownColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BirthCountry ends this class's accessors. Like every getter here, it throws
        ''' InvalidCastException when the column holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BirthCountry() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.BirthCountryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.BirthCountryColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
