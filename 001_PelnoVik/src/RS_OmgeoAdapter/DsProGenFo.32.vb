' Exposes each column of the SELDALIX_MstClient table as a typed property on its row class, so
' callers read and write fields by name and type instead of through the untyped DataRow indexer.
' Every getter reads the row's value through a column object reached via the row's
' tableSELDALIX_MstClient reference and converts it with CType. Each getter also turns an
' InvalidCastException into a StrongTypingException that names the column. Every setter writes
' straight back through the same indexer, so DataRow's own conversion, checks and change events
' apply. Most columns come out as String; si, no_depend and self_employed come out as Integer.
Option Strict Off
Option Explicit On

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class SELDALIX_MstClientRow
        Inherits DataRow
        
        ''' <summary>
        ''' Reading this property on a row whose client_name holds DBNull.Value throws, because
        ''' CType cannot turn DBNull.Value into a String. Code that may meet an empty column should
        ''' test it first with the row's IsNull method rather than catch the exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_name() As String
            Get
                Try 
                    ' The indexer is given the DataColumn object, not the column name, so no name
                    ' lookup runs on each read. The Object it returns is the row's default
                    ' version, which is the proposed value while an edit is open and the current
                    ' value otherwise.
                    Return CType(Me(Me.tableSELDALIX_MstClient.client_nameColumn),String)
                Catch e As InvalidCastException
                    ' The original cast error is kept as the inner exception, so its stack is not
                    ' lost. The message always names the column and the table, here client_name
                    ' and SELDALIX_MstClient.
                    Throw New StrongTypingException("The value for column 'client_name' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer lets DataRow convert the value to the column's type
                ' and raise the table's ColumnChanging and ColumnChanged events before the value
                ' is kept. A value that cannot be converted, or a read-only column, makes this
                ' assignment throw and nothing is stored.
                Me(Me.tableSELDALIX_MstClient.client_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read pattern as client_name. If new_ic holds the text A1, the getter returns A1. If
        ''' it holds DBNull.Value, the CType fails and the caller gets a StrongTypingException whose
        ''' message contains new_ic and whose InnerException is the InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property new_ic() As String
            Get
                Try 
                    ' On a row that has been deleted, this indexer throws
                    ' DeletedRowInaccessibleException before any cast takes place. The Catch below
                    ' handles only InvalidCastException, so that error reaches the caller
                    ' unchanged.
                    Return CType(Me(Me.tableSELDALIX_MstClient.new_icColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'new_ic' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' Inside a BeginEdit and EndEdit pair, this write lands in the proposed version
                ' and becomes current only when the edit ends. CancelEdit discards it.
                Me(Me.tableSELDALIX_MstClient.new_icColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' old_ic is an independent column. Nothing here copies or compares it with new_ic, so
        ''' setting one leaves the other as it was.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property old_ic() As String
            Get
                Try 
                    ' Only the conversion is guarded. The indexer call itself can raise other
                    ' exceptions, and those are not rewrapped.
                    Return CType(Me(Me.tableSELDALIX_MstClient.old_icColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'old_ic' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.old_icColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' login_id follows the same rule as every getter here: no empty-string fallback. An empty
        ''' column surfaces as an exception, not as an empty String.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property login_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.login_idColumn),String)
                Catch e As InvalidCastException
                    ' The text says DBNull because that is the value for which CType to String
                    ' raises InvalidCastException on a string column. Any other
                    ' InvalidCastException from this line would carry the same message.
                    Throw New StrongTypingException("The value for column 'login_id' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.login_idColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is returned exactly as stored. No trimming, format check or case change
        ''' happens on read or write, so any validation of the text belongs in the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.emailColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'email' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter accepts any String, including an empty one. An empty String is stored
                ' as such and is not DBNull, so a later read returns it without throwing.
                Me(Me.tableSELDALIX_MstClient.emailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' home, mobile and office are three separate String columns with identical behaviour. A
        ''' row may hold any mix of them filled or empty, and each must be null-checked on its own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property home() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.homeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'home' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.homeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes go straight to the row, so two row objects never share this value. Each
        ''' DataRow keeps its own storage per column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.mobileColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'mobile' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.mobileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' office completes the three contact columns. Like them it returns whatever text is
        ''' stored, with no default when the column is empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property office() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.officeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'office' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.officeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The column is typed String here, so any code values kept in it come back as raw text. No
        ''' mapping to an enumeration takes place.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.genderColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'gender' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.genderColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' dob is exposed as a String. The getter hands back the stored text with no date parsing,
        ''' so a date value has to be parsed by the caller, and the setter stores any text given,
        ''' valid date or not.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dob() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.dobColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'dob' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.dobColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' race and bumi are two distinct String columns. This class does not tie their values
        ''' together.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property race() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.raceColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'race' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.raceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bumi() As String
            Get
                Try 
                    ' Same DBNull rule as the other getters. Testing the value for Nothing after
                    ' the call does not help, because an empty column throws before any value is
                    ' returned.
                    Return CType(Me(Me.tableSELDALIX_MstClient.bumiColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'bumi' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.bumiColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' religion and nationality are plain String columns with the same read and write path as
        ''' client_name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property religion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.religionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'religion' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.religionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter runs the table's column-change events. A handler attached to them can see or
        ''' reject a new nationality before it is kept.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nationality() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.nationalityColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'nationality' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.nationalityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' epf_no is text, so leading zeros survive. For example, 0012 is returned as 0012, whereas
        ''' a numeric column would lose them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property epf_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.epf_noColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'epf_no' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.epf_noColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' addr1 through addr5 are five separate columns with no joining logic here. A caller
        ''' building one address line must read each one and skip those that are DBNull, or the
        ''' first empty line throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property addr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.addr1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'addr1' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.addr1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property addr2() As String
            Get
                Try 
                    ' Each address getter converts only its own column. A failure on addr2 says
                    ' nothing about addr1 or addr3.
                    Return CType(Me(Me.tableSELDALIX_MstClient.addr2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'addr2' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.addr2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property addr3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.addr3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'addr3' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.addr3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' addr4 behaves exactly like addr1. The column object is taken from the table reference on
        ''' every call, not cached in the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property addr4() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.addr4Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'addr4' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.addr4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' addr5 is the last address column. It has the same DBNull rule and the same unvalidated
        ''' setter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property addr5() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.addr5Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'addr5' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.addr5Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' postcode is stored as text, so a code such as 01000 keeps its leading zero when read
        ''' back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property postcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.postcodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'postcode' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.postcodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' state, city and country are independent String columns. No lookup or consistency check
        ''' between them happens in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property state() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.stateColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'state' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.stateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property city() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.cityColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'city' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.cityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter writes the value as given. No normalisation of country text takes place, so
        ''' two spellings stay two different values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property country() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.countryColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'country' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.countryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' status is held as String, and the getter compares or maps nothing. Any meaning of its
        ''' values lives in the code that reads it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property status() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.statusColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'status' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.statusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ppa_no follows the common pattern. Read throws StrongTypingException on DBNull, and
        ''' write goes through the DataRow indexer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ppa_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.ppa_noColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ppa_no' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.ppa_noColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' clnt_type returns the stored text unchanged. Any branching on client type happens
        ''' outside this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property clnt_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.clnt_typeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'clnt_type' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.clnt_typeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Although it holds a date by name, this column is exposed as String. The getter does no
        ''' date conversion, and the setter accepts any text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property epf_disbursement_date() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.epf_disbursement_dateColumn),String)
                Catch e As InvalidCastException
                    ' The message is split over two source lines with & and a line continuation.
                    ' At run time it is one string with the same form as the other columns'
                    ' messages.
                    Throw New StrongTypingException("The value for column 'epf_disbursement_date' in table 'SELDALIX_MstClient' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.epf_disbursement_dateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' annual_income is text, not a number. A stored 1000 comes back as the String 1000, and
        ''' arithmetic needs an explicit conversion by the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property annual_income() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.annual_incomeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'annual_income' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.annual_incomeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' si is one of the three Integer properties. CType from Object to Integer goes through the
        ''' Visual Basic conversion routines, so a stored 5 returns 5. DBNull.Value cannot be
        ''' converted and ends in the StrongTypingException below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property si() As Integer
            Get
                Try 
                    ' Integer is a value type, so the getter cannot return Nothing for an empty
                    ' column. It throws instead, and there is no implicit zero.
                    Return CType(Me(Me.tableSELDALIX_MstClient.siColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'si' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer passed in is boxed for the indexer. DataRow then converts it to the
                ' column's type if that differs, and throws ArgumentException if it cannot.
                Me(Me.tableSELDALIX_MstClient.siColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RiskProfile is kept as raw text. The class applies no rule or range to it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RiskProfile() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.RiskProfileColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RiskProfile' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.RiskProfileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_own_ship is a plain String column with the same DBNull behaviour as the rest.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property res_own_ship() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.res_own_shipColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'res_own_ship' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.res_own_shipColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For no_depend, an empty column does not read as 0 dependants. It throws, so counting
        ''' code must check the column for DBNull before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property no_depend() As Integer
            Get
                Try 
                    ' A stored 3 converts to the Integer 3. A DBNull makes CType raise
                    ' InvalidCastException, which the next line rewraps with the column name.
                    Return CType(Me(Me.tableSELDALIX_MstClient.no_dependColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'no_depend' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.no_dependColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' self_employed is exposed as Integer, not Boolean. Values stored as 1 or 0 come back as 1
        ''' or 0 with no mapping to True or False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property self_employed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.self_employedColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'self_employed' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any Integer is accepted. The setter enforces no range, so a value such as 2 is
                ' stored if the column's type allows it.
                Me(Me.tableSELDALIX_MstClient.self_employedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' occupation, Employer and source_of_funds are free-text String columns that follow the
        ''' same read and write path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property occupation() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.occupationColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'occupation' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.occupationColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Employer() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.EmployerColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Employer' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.EmployerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' source_of_funds and source_of_funds_remarks are separate columns. Filling one does not
        ''' fill the other, and each can independently be DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property source_of_funds() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.source_of_fundsColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'source_of_funds' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.source_of_fundsColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property source_of_funds_remarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.source_of_funds_remarksColumn),String)
                Catch e As InvalidCastException
                    ' Like epf_disbursement_date, the long message is joined from two literals at
                    ' run time. The caller sees one unbroken sentence naming
                    ' source_of_funds_remarks.
                    Throw New StrongTypingException("The value for column 'source_of_funds_remarks' in table 'SELDALIX_MstClient' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' This last setter behaves like every other one. Changes stay in the row, marking
                ' it modified, until the data set's changes are accepted or rejected.
                Me(Me.tableSELDALIX_MstClient.source_of_funds_remarksColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
