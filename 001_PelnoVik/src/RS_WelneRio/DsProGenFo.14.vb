' Holds fifty fixed columns of client data, forty-four strings and six integers, in a table nested
' in the DsProGenFo data set, with typed ways to create, add, remove and watch its rows. InitClass
' builds the schema by adding the columns in a set order and giving each one ReadOnly and, for
' most string columns, a MaxLength. InitVars later finds the same columns again by name, which
' Clone depends on. Rows come from NewRow, which this table routes through NewRowFromBuilder, and
' the long AddSELDALIX_MstClientRow overload fills a row by position in that same column order.
' The four row-event overrides let the base DataTable handle each event first, then pass it on as
' a typed event carrying the cast row and its DataRowAction.
Namespace RS_WelneRio
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class SELDALIX_MstClientDataTable
            Inherits TypedTableBase(Of SELDALIX_MstClientRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after a row has changed, including the Add done by both
            ''' AddSELDALIX_MstClientRow overloads; the handler receives the row already cast to
            ''' SELDALIX_MstClientRow, together with the DataRowAction taken from the base event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClientRowChanged As SELDALIX_MstClientRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the delete has taken effect; reading that row's
            ''' current values then fails, so a handler that needs them must ask for a specific
            ''' DataRowVersion or use SELDALIX_MstClientRowDeleting instead.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClientRowDeleted As SELDALIX_MstClientRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the delete takes effect, so a handler still sees
            ''' the row with the values it had.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClientRowDeleting As SELDALIX_MstClientRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from NewSELDALIX_MstClientRow on this same table. A row that
            ''' belongs to another table, or that has already been added, makes Rows.Add throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_MstClientRow(ByVal row As SELDALIX_MstClientRow)
                ' Adding the row fires OnRowChanging and OnRowChanged with DataRowAction.Add, so
                ' the typed change events run for this row just as they do for the long overload.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call and returns it already attached to the
            ''' table. The fifty arguments are matched to columns purely by position, in the order
            ''' InitClass adds them, never by name. Each String must fit its column's MaxLength or
            ''' setting the values fails: a sixteen-character code, for example, is refused by a
            ''' column limited to 15. The six Integer parameters are value types, so this overload
            ''' always stores a number in those columns and never DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSELDALIX_MstClientRow( _
                        ByVal code As String,  _
                        ByVal salutation As String,  _
                        ByVal client_name As String,  _
                        ByVal new_ic As String,  _
                        ByVal old_ic As String,  _
                        ByVal login_id As String,  _
                        ByVal email As String,  _
                        ByVal home As String,  _
                        ByVal mobile As String,  _
                        ByVal office As String,  _
                        ByVal gender As String,  _
                        ByVal dob As String,  _
                        ByVal race As String,  _
                        ByVal bumi As String,  _
                        ByVal religion As String,  _
                        ByVal nationality As String,  _
                        ByVal epf_no As String,  _
                        ByVal addr1 As String,  _
                        ByVal addr2 As String,  _
                        ByVal addr3 As String,  _
                        ByVal addr4 As String,  _
                        ByVal addr5 As String,  _
                        ByVal postcode As String,  _
                        ByVal state As String,  _
                        ByVal city As String,  _
                        ByVal country As String,  _
                        ByVal status As String,  _
                        ByVal ppa_no As String,  _
                        ByVal clnt_type As String,  _
                        ByVal epf_disbursement_date As String,  _
                        ByVal annual_income As String,  _
                        ByVal si As Integer,  _
                        ByVal RiskProfile As String,  _
                        ByVal res_own_ship As String,  _
                        ByVal no_depend As Integer,  _
                        ByVal self_employed As Integer,  _
                        ByVal occupation As String,  _
                        ByVal Employer As String,  _
                        ByVal source_of_funds As String,  _
                        ByVal source_of_funds_remarks As String,  _
                        ByVal mom_maid_name As String,  _
                        ByVal inc_prov_rel As String,  _
                        ByVal epfss As Integer,  _
                        ByVal crs_ind_clnt As Integer,  _
                        ByVal crs_ind_fr_tax_resident As Integer,  _
                        ByVal crs_cp_fr_tax_resident As String,  _
                        ByVal is_cooling_off As String,  _
                        ByVal marital As String,  _
                        ByVal OP_ip As String,  _
                        ByVal old_ic_type As String) As SELDALIX_MstClientRow
                ' NewRow goes through NewRowFromBuilder below, so this cast cannot fail; the row
                ' is detached and not yet part of Rows.
                Dim rowSELDALIX_MstClientRow As SELDALIX_MstClientRow = CType(Me.NewRow,SELDALIX_MstClientRow)
                ' Element i fills column i: index 0 is code, index 31 is si and index 49 is
                ' old_ic_type. Moving a parameter here without moving its column in InitClass puts
                ' values into the wrong columns, and could put text into one of the Integer
                ' columns, where the conversion fails.
                Dim columnValuesArray() As Object = New Object() {code, salutation, client_name, new_ic, old_ic, login_id, email, home, mobile, office, gender, dob, race, bumi, religion, nationality, epf_no, addr1, addr2, addr3, addr4, addr5, postcode, state, city, country, status, ppa_no, clnt_type, epf_disbursement_date, annual_income, si, RiskProfile, res_own_ship, no_depend, self_employed, occupation, Employer, source_of_funds, source_of_funds_remarks, mom_maid_name, inc_prov_rel, epfss, crs_ind_clnt, crs_ind_fr_tax_resident, crs_cp_fr_tax_resident, is_cooling_off, marital, OP_ip, old_ic_type}
                ' All columns are filled in one assignment while the row is still detached, so the
                ' Add below sees a complete row and its events carry every value.
                rowSELDALIX_MstClientRow.ItemArray = columnValuesArray
                ' This raises the Changing and Changed overrides with DataRowAction.Add; a value
                ' rejected earlier by MaxLength never gets this far, because setting ItemArray has
                ' already thrown.
                Me.Rows.Add(rowSELDALIX_MstClientRow)
                ' The caller gets back the same instance that now sits in Rows, so it can keep
                ' using the row without looking it up again.
                Return rowSELDALIX_MstClientRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone creates the new table through CreateInstance, which is why this
                ' cast holds; it copies the schema into the new table but copies no rows.
                Dim cln As SELDALIX_MstClientDataTable = CType(MyBase.Clone,SELDALIX_MstClientDataTable)
                ' The clone holds its own DataColumn objects, so its column fields must be pointed
                ' at them by name; without this, the clone's fields would refer to columns that
                ' are not in its Columns collection.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Base-class cloning calls this to get the empty table it fills. Returning a plain
                ' DataTable here would make the cast in Clone throw InvalidCastException.
                Return New SELDALIX_MstClientDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each of the fifty column fields up in Columns by name and creates nothing, so
            ''' it works only on a table whose columns already exist, as after MyBase.Clone. A name
            ''' that is missing from Columns leaves its field Nothing instead of throwing, so a
            ''' column renamed in InitClass must be renamed here as well.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columncode = MyBase.Columns("code")
                Me.columnsalutation = MyBase.Columns("salutation")
                Me.columnclient_name = MyBase.Columns("client_name")
                Me.columnnew_ic = MyBase.Columns("new_ic")
                Me.columnold_ic = MyBase.Columns("old_ic")
                Me.columnlogin_id = MyBase.Columns("login_id")
                Me.columnemail = MyBase.Columns("email")
                Me.columnhome = MyBase.Columns("home")
                Me.columnmobile = MyBase.Columns("mobile")
                Me.columnoffice = MyBase.Columns("office")
                Me.columngender = MyBase.Columns("gender")
                Me.columndob = MyBase.Columns("dob")
                Me.columnrace = MyBase.Columns("race")
                Me.columnbumi = MyBase.Columns("bumi")
                Me.columnreligion = MyBase.Columns("religion")
                Me.columnnationality = MyBase.Columns("nationality")
                Me.columnepf_no = MyBase.Columns("epf_no")
                Me.columnaddr1 = MyBase.Columns("addr1")
                Me.columnaddr2 = MyBase.Columns("addr2")
                Me.columnaddr3 = MyBase.Columns("addr3")
                Me.columnaddr4 = MyBase.Columns("addr4")
                Me.columnaddr5 = MyBase.Columns("addr5")
                Me.columnpostcode = MyBase.Columns("postcode")
                Me.columnstate = MyBase.Columns("state")
                Me.columncity = MyBase.Columns("city")
                Me.columncountry = MyBase.Columns("country")
                Me.columnstatus = MyBase.Columns("status")
                Me.columnppa_no = MyBase.Columns("ppa_no")
                Me.columnclnt_type = MyBase.Columns("clnt_type")
                Me.columnepf_disbursement_date = MyBase.Columns("epf_disbursement_date")
                Me.columnannual_income = MyBase.Columns("annual_income")
                Me.columnsi = MyBase.Columns("si")
                Me.columnRiskProfile = MyBase.Columns("RiskProfile")
                Me.columnres_own_ship = MyBase.Columns("res_own_ship")
                Me.columnno_depend = MyBase.Columns("no_depend")
                Me.columnself_employed = MyBase.Columns("self_employed")
                Me.columnoccupation = MyBase.Columns("occupation")
                Me.columnEmployer = MyBase.Columns("Employer")
                Me.columnsource_of_funds = MyBase.Columns("source_of_funds")
                Me.columnsource_of_funds_remarks = MyBase.Columns("source_of_funds_remarks")
                Me.columnmom_maid_name = MyBase.Columns("mom_maid_name")
                Me.columninc_prov_rel = MyBase.Columns("inc_prov_rel")
                Me.columnepfss = MyBase.Columns("epfss")
                Me.columncrs_ind_clnt = MyBase.Columns("crs_ind_clnt")
                Me.columncrs_ind_fr_tax_resident = MyBase.Columns("crs_ind_fr_tax_resident")
                Me.columncrs_cp_fr_tax_resident = MyBase.Columns("crs_cp_fr_tax_resident")
                Me.columnis_cooling_off = MyBase.Columns("is_cooling_off")
                Me.columnmarital = MyBase.Columns("marital")
                Me.columnOP_ip = MyBase.Columns("OP_ip")
                Me.columnold_ic_type = MyBase.Columns("old_ic_type")
            End Sub
            
            ''' <summary>
            ''' Creates the fifty columns, each mapped as an XML element with no expression, and
            ''' adds them to Columns in the order the long Add overload relies on; then it sets
            ''' ReadOnly and MaxLength. Because it adds columns rather than looking them up, running
            ''' it on a table that already holds these names fails with DuplicateNameException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columncode = New DataColumn("code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncode)
                Me.columnsalutation = New DataColumn("salutation", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsalutation)
                Me.columnclient_name = New DataColumn("client_name", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnclient_name)
                Me.columnnew_ic = New DataColumn("new_ic", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnew_ic)
                Me.columnold_ic = New DataColumn("old_ic", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnold_ic)
                Me.columnlogin_id = New DataColumn("login_id", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnlogin_id)
                Me.columnemail = New DataColumn("email", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnemail)
                Me.columnhome = New DataColumn("home", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnhome)
                Me.columnmobile = New DataColumn("mobile", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmobile)
                Me.columnoffice = New DataColumn("office", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnoffice)
                Me.columngender = New DataColumn("gender", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columngender)
                Me.columndob = New DataColumn("dob", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndob)
                Me.columnrace = New DataColumn("race", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnrace)
                Me.columnbumi = New DataColumn("bumi", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbumi)
                Me.columnreligion = New DataColumn("religion", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnreligion)
                Me.columnnationality = New DataColumn("nationality", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnationality)
                Me.columnepf_no = New DataColumn("epf_no", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnepf_no)
                Me.columnaddr1 = New DataColumn("addr1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnaddr1)
                Me.columnaddr2 = New DataColumn("addr2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnaddr2)
                Me.columnaddr3 = New DataColumn("addr3", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnaddr3)
                Me.columnaddr4 = New DataColumn("addr4", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnaddr4)
                Me.columnaddr5 = New DataColumn("addr5", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnaddr5)
                Me.columnpostcode = New DataColumn("postcode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnpostcode)
                Me.columnstate = New DataColumn("state", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnstate)
                Me.columncity = New DataColumn("city", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncity)
                Me.columncountry = New DataColumn("country", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncountry)
                Me.columnstatus = New DataColumn("status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnstatus)
                Me.columnppa_no = New DataColumn("ppa_no", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnppa_no)
                Me.columnclnt_type = New DataColumn("clnt_type", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnclnt_type)
                Me.columnepf_disbursement_date = New DataColumn("epf_disbursement_date", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnepf_disbursement_date)
                Me.columnannual_income = New DataColumn("annual_income", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnannual_income)
                ' si is the first of six Integer columns. No default value is given, so a row from
                ' NewSELDALIX_MstClientRow holds DBNull here until a value is set.
                Me.columnsi = New DataColumn("si", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsi)
                Me.columnRiskProfile = New DataColumn("RiskProfile", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRiskProfile)
                Me.columnres_own_ship = New DataColumn("res_own_ship", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnres_own_ship)
                Me.columnno_depend = New DataColumn("no_depend", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnno_depend)
                Me.columnself_employed = New DataColumn("self_employed", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnself_employed)
                Me.columnoccupation = New DataColumn("occupation", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnoccupation)
                Me.columnEmployer = New DataColumn("Employer", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmployer)
                Me.columnsource_of_funds = New DataColumn("source_of_funds", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsource_of_funds)
                Me.columnsource_of_funds_remarks = New DataColumn("source_of_funds_remarks", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsource_of_funds_remarks)
                Me.columnmom_maid_name = New DataColumn("mom_maid_name", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmom_maid_name)
                Me.columninc_prov_rel = New DataColumn("inc_prov_rel", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columninc_prov_rel)
                Me.columnepfss = New DataColumn("epfss", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnepfss)
                Me.columncrs_ind_clnt = New DataColumn("crs_ind_clnt", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncrs_ind_clnt)
                Me.columncrs_ind_fr_tax_resident = New DataColumn("crs_ind_fr_tax_resident", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncrs_ind_fr_tax_resident)
                Me.columncrs_cp_fr_tax_resident = New DataColumn("crs_cp_fr_tax_resident", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncrs_cp_fr_tax_resident)
                Me.columnis_cooling_off = New DataColumn("is_cooling_off", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnis_cooling_off)
                Me.columnmarital = New DataColumn("marital", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmarital)
                Me.columnOP_ip = New DataColumn("OP_ip", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOP_ip)
                Me.columnold_ic_type = New DataColumn("old_ic_type", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnold_ic_type)
                ' From here on, every column is made ReadOnly, so once a row is in the table,
                ' DataColumn rejects any edit to its values with ReadOnlyException. MaxLength
                ' applies only to the String columns and makes setting a longer value fail.
                Me.columncode.ReadOnly = true
                Me.columncode.MaxLength = 15
                Me.columnsalutation.ReadOnly = true
                Me.columnsalutation.MaxLength = 50
                Me.columnclient_name.ReadOnly = true
                Me.columnclient_name.MaxLength = 4000
                Me.columnnew_ic.ReadOnly = true
                Me.columnnew_ic.MaxLength = 15
                Me.columnold_ic.ReadOnly = true
                Me.columnold_ic.MaxLength = 50
                Me.columnlogin_id.ReadOnly = true
                ' A MaxLength of 1 allows only an empty string or a single character, so a value
                ' such as "ab" is refused for login_id; office, gender, race, bumi, religion and
                ' several columns further down share the same limit.
                Me.columnlogin_id.MaxLength = 1
                Me.columnemail.ReadOnly = true
                Me.columnemail.MaxLength = 128
                Me.columnhome.ReadOnly = true
                Me.columnhome.MaxLength = 15
                Me.columnmobile.ReadOnly = true
                Me.columnmobile.MaxLength = 15
                Me.columnoffice.ReadOnly = true
                Me.columnoffice.MaxLength = 1
                Me.columngender.ReadOnly = true
                Me.columngender.MaxLength = 1
                Me.columndob.ReadOnly = true
                ' dob is stored as text of at most eight characters, not as a date type, so no
                ' date checking happens here; a ninth character is refused.
                Me.columndob.MaxLength = 8
                Me.columnrace.ReadOnly = true
                Me.columnrace.MaxLength = 1
                Me.columnbumi.ReadOnly = true
                Me.columnbumi.MaxLength = 1
                Me.columnreligion.ReadOnly = true
                Me.columnreligion.MaxLength = 1
                Me.columnnationality.ReadOnly = true
                Me.columnnationality.MaxLength = 4000
                Me.columnepf_no.ReadOnly = true
                Me.columnepf_no.MaxLength = 1
                Me.columnaddr1.ReadOnly = true
                Me.columnaddr1.MaxLength = 40
                Me.columnaddr2.ReadOnly = true
                Me.columnaddr2.MaxLength = 40
                Me.columnaddr3.ReadOnly = true
                Me.columnaddr3.MaxLength = 40
                Me.columnaddr4.ReadOnly = true
                Me.columnaddr4.MaxLength = 40
                Me.columnaddr5.ReadOnly = true
                Me.columnaddr5.MaxLength = 40
                Me.columnpostcode.ReadOnly = true
                Me.columnpostcode.MaxLength = 10
                Me.columnstate.ReadOnly = true
                Me.columnstate.MaxLength = 4000
                Me.columncity.ReadOnly = true
                Me.columncity.MaxLength = 200
                Me.columncountry.ReadOnly = true
                ' country and status each accept at most two characters, so a three-character
                ' value for either is refused when it is set.
                Me.columncountry.MaxLength = 2
                Me.columnstatus.ReadOnly = true
                Me.columnstatus.MaxLength = 2
                Me.columnppa_no.ReadOnly = true
                Me.columnppa_no.MaxLength = 1
                Me.columnclnt_type.ReadOnly = true
                Me.columnclnt_type.MaxLength = 35
                Me.columnepf_disbursement_date.ReadOnly = true
                Me.columnepf_disbursement_date.MaxLength = 1
                Me.columnannual_income.ReadOnly = true
                ' annual_income is text limited to four characters, not a number, so nothing here
                ' checks that it holds digits and a five-character value is refused.
                Me.columnannual_income.MaxLength = 4
                ' Integer columns get no MaxLength because the limit applies only to strings; the
                ' same is true of no_depend, self_employed, epfss, crs_ind_clnt and
                ' crs_ind_fr_tax_resident below.
                Me.columnsi.ReadOnly = true
                Me.columnRiskProfile.ReadOnly = true
                Me.columnRiskProfile.MaxLength = 1
                Me.columnres_own_ship.ReadOnly = true
                Me.columnres_own_ship.MaxLength = 1
                Me.columnno_depend.ReadOnly = true
                Me.columnself_employed.ReadOnly = true
                Me.columnoccupation.ReadOnly = true
                Me.columnoccupation.MaxLength = 30
                Me.columnEmployer.ReadOnly = true
                Me.columnEmployer.MaxLength = 4000
                Me.columnsource_of_funds.ReadOnly = true
                ' source_of_funds accepts up to 8000 characters, the largest limit in this table,
                ' while its remarks column below stops at 4000.
                Me.columnsource_of_funds.MaxLength = 8000
                Me.columnsource_of_funds_remarks.ReadOnly = true
                Me.columnsource_of_funds_remarks.MaxLength = 4000
                Me.columnmom_maid_name.ReadOnly = true
                Me.columnmom_maid_name.MaxLength = 150
                Me.columninc_prov_rel.ReadOnly = true
                Me.columninc_prov_rel.MaxLength = 1
                Me.columnepfss.ReadOnly = true
                Me.columncrs_ind_clnt.ReadOnly = true
                Me.columncrs_ind_fr_tax_resident.ReadOnly = true
                Me.columncrs_cp_fr_tax_resident.ReadOnly = true
                Me.columncrs_cp_fr_tax_resident.MaxLength = 1
                Me.columnis_cooling_off.ReadOnly = true
                Me.columnis_cooling_off.MaxLength = 1
                Me.columnmarital.ReadOnly = true
                Me.columnmarital.MaxLength = 1
                Me.columnOP_ip.ReadOnly = true
                Me.columnOP_ip.MaxLength = 1
                Me.columnold_ic_type.ReadOnly = true
                Me.columnold_ic_type.MaxLength = 1
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_MstClientRow() As SELDALIX_MstClientRow
                ' The cast always succeeds, because NewRowFromBuilder makes every row of this
                ' table an SELDALIX_MstClientRow. The returned row is detached until it is passed
                ' to AddSELDALIX_MstClientRow.
                Return CType(Me.NewRow,SELDALIX_MstClientRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row this table creates is typed here, so the casts in
                ' NewSELDALIX_MstClientRow and the event overrides cannot fail.
                Return New SELDALIX_MstClientRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type when it creates arrays of rows, for example from
                ' Select, so the array elements can be cast to SELDALIX_MstClientRow.
                Return GetType(SELDALIX_MstClientRow)
            End Function
            
            ''' <summary>
            ''' The base runs first, so DataTable.RowChanged subscribers are called before the typed
            ''' event. The test on the event field means no SELDALIX_MstClientRowChangeEvent is
            ''' created when nobody is listening.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.SELDALIX_MstClientRowChangedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClientRowChanged(Me, New SELDALIX_MstClientRowChangeEvent(CType(e.Row,SELDALIX_MstClientRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before each change takes effect; base subscribers see it first, then the typed
            ''' Changing event receives the same row and e.Action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.SELDALIX_MstClientRowChangingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClientRowChanging(Me, New SELDALIX_MstClientRowChangeEvent(CType(e.Row,SELDALIX_MstClientRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row is marked deleted; the row passed on is the same object, now in the
            ''' Deleted state.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.SELDALIX_MstClientRowDeletedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClientRowDeleted(Me, New SELDALIX_MstClientRowChangeEvent(CType(e.Row,SELDALIX_MstClientRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the delete takes effect, so the row handed to the typed Deleting event
            ''' still has the values it had.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.SELDALIX_MstClientRowDeletingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClientRowDeleting(Me, New SELDALIX_MstClientRowChangeEvent(CType(e.Row,SELDALIX_MstClientRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once instead of only marking it
            ''' Deleted, so no pending delete is left in the table afterwards. A row that is not in
            ''' this table makes Remove throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_MstClientRow(ByVal row As SELDALIX_MstClientRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
