' Defines the strongly typed client table nested in the DsProGenFo dataset. It has fifty string
' and integer columns, all read-only, and most string columns carry a length cap. InitClass builds
' the columns and stores each in a field, and InitVars re-binds those fields by name on a cloned
' table. NewRowFromBuilder makes every row an SELDALIX_MstClientRow, which the add method, the
' removal method and the typed change events all rely on when they cast. A row is filled from a
' value array in the same order InitClass adds the columns, and only then attached, because
' read-only columns reject changes once the row is in the table.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_MstClientDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_MstClientRow)
            
            ''' <summary>
            ''' Raised after a row in this table has been added or changed, with the row already
            ''' cast to SELDALIX_MstClientRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClientRowChanged As SELDALIX_MstClientRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is deleted, while its current values can still be read, so
            ''' handlers can inspect the row that is about to go.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClientRowDeleting As SELDALIX_MstClientRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after the delete has happened. The row is in the Deleted state by then, so
            ''' reading its current values throws, and handlers must ask for the original version of
            ''' a value instead.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClientRowDeleted As SELDALIX_MstClientRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row the caller built with NewSELDALIX_MstClientRow and filled beforehand.
            ''' A row that already belongs to this table or to another table is rejected by Rows.Add
            ''' with an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_MstClientRow(ByVal row As SELDALIX_MstClientRow)
                ' Adding the row raises the row-changed notifications, so handlers of
                ' SELDALIX_MstClientRowChanged run before this call returns.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one step, returning the attached row so the
            ''' caller can keep a typed reference to it. The six Integer parameters (si, no_depend,
            ''' self_employed, epfss, crs_ind_clnt and crs_ind_fr_tax_resident) cannot be Nothing,
            ''' so a caller that passes Nothing for one of them stores 0 rather than DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow hands back an SELDALIX_MstClientRow because NewRowFromBuilder builds that
                ' type, so this cast cannot fail.
                Dim rowSELDALIX_MstClientRow As SELDALIX_MstClientRow = CType(Me.NewRow,SELDALIX_MstClientRow)
                ' The array position of each value is its column index, so the order must match
                ' the add order in InitClass exactly. For example, si sits at index 31 here and is
                ' the thirty-second column added there, and moving a parameter without moving its
                ' column would put the value in the wrong field or fail the type conversion.
                Dim columnValuesArray() As Object = New Object() {code, salutation, client_name, new_ic, old_ic, login_id, email, home, mobile, office, gender, dob, race, bumi, religion, nationality, epf_no, addr1, addr2, addr3, addr4, addr5, postcode, state, city, country, status, ppa_no, clnt_type, epf_disbursement_date, annual_income, si, RiskProfile, res_own_ship, no_depend, self_employed, occupation, Employer, source_of_funds, source_of_funds_remarks, mom_maid_name, inc_prov_rel, epfss, crs_ind_clnt, crs_ind_fr_tax_resident, crs_cp_fr_tax_resident, is_cooling_off, marital, OP_ip, old_ic_type}
                ' The values go in while the row is still detached, because the columns are
                ' ReadOnly and setting them after Rows.Add would throw. A Nothing string in the
                ' array makes the column take its default value, which is DBNull here, and a
                ' string longer than its column's MaxLength throws on this line.
                rowSELDALIX_MstClientRow.ItemArray = columnValuesArray
                ' Rows.Add runs the table's constraints and the row-changing and row-changed
                ' events, so a failure there leaves the row built but not attached.
                Me.Rows.Add(rowSELDALIX_MstClientRow)
                ' The returned row is the same object now in Rows, so later reads through it see
                ' the table's data.
                Return rowSELDALIX_MstClientRow
            End Function
            
            ''' <summary>
            ''' Copies the schema but no rows, and returns a table of this typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds its new table through CreateInstance, which is why the
                ' result can be cast to this class without failing.
                Dim cln As SELDALIX_MstClientDataTable = CType(MyBase.Clone,SELDALIX_MstClientDataTable)
                ' The clone's column fields have to point at the clone's own DataColumn objects.
                ' InitVars looks each one up by name in the clone's column collection, so typed
                ' access on the clone reads its columns and not those of the source table.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Gives the base class a way to create a new instance of this typed table whenever it
            ''' copies or clones the table, in place of a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New SELDALIX_MstClientDataTable()
            End Function
            
            ''' <summary>
            ''' Re-binds every column field by looking the column up by name, for a table whose
            ''' columns already exist, as in Clone. It creates nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A name lookup returns Nothing when no column has that name. If a column in
                ' InitClass is renamed without changing its name here, the field stays Nothing and
                ' typed access to that column fails.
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
                ' The lookups go by name, not by position, so the six Integer columns and the
                ' string columns are bound the same way. A column's type does not matter here,
                ' only that its name matches the one used in InitClass.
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
            ''' Builds the schema: it creates each column with its name and type, adds them in a
            ''' fixed order, and then applies the ReadOnly and MaxLength rules. The add order here
            ''' is the index order that the value array in AddSELDALIX_MstClientRow depends on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each DataColumn is given its name, its .NET type, no expression, and Element
                ' mapping, so XML written from this table puts the value in a child element.
                Me.columncode = New Global.System.Data.DataColumn("code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncode)
                Me.columnsalutation = New Global.System.Data.DataColumn("salutation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsalutation)
                Me.columnclient_name = New Global.System.Data.DataColumn("client_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnclient_name)
                Me.columnnew_ic = New Global.System.Data.DataColumn("new_ic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnew_ic)
                Me.columnold_ic = New Global.System.Data.DataColumn("old_ic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnold_ic)
                Me.columnlogin_id = New Global.System.Data.DataColumn("login_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnlogin_id)
                Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnemail)
                Me.columnhome = New Global.System.Data.DataColumn("home", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnhome)
                Me.columnmobile = New Global.System.Data.DataColumn("mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmobile)
                Me.columnoffice = New Global.System.Data.DataColumn("office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnoffice)
                Me.columngender = New Global.System.Data.DataColumn("gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columngender)
                Me.columndob = New Global.System.Data.DataColumn("dob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndob)
                Me.columnrace = New Global.System.Data.DataColumn("race", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnrace)
                Me.columnbumi = New Global.System.Data.DataColumn("bumi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbumi)
                Me.columnreligion = New Global.System.Data.DataColumn("religion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnreligion)
                Me.columnnationality = New Global.System.Data.DataColumn("nationality", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnationality)
                Me.columnepf_no = New Global.System.Data.DataColumn("epf_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnepf_no)
                Me.columnaddr1 = New Global.System.Data.DataColumn("addr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnaddr1)
                Me.columnaddr2 = New Global.System.Data.DataColumn("addr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnaddr2)
                Me.columnaddr3 = New Global.System.Data.DataColumn("addr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnaddr3)
                Me.columnaddr4 = New Global.System.Data.DataColumn("addr4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnaddr4)
                Me.columnaddr5 = New Global.System.Data.DataColumn("addr5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnaddr5)
                Me.columnpostcode = New Global.System.Data.DataColumn("postcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnpostcode)
                Me.columnstate = New Global.System.Data.DataColumn("state", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnstate)
                Me.columncity = New Global.System.Data.DataColumn("city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncity)
                Me.columncountry = New Global.System.Data.DataColumn("country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncountry)
                Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnstatus)
                Me.columnppa_no = New Global.System.Data.DataColumn("ppa_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnppa_no)
                Me.columnclnt_type = New Global.System.Data.DataColumn("clnt_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnclnt_type)
                Me.columnepf_disbursement_date = New Global.System.Data.DataColumn("epf_disbursement_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnepf_disbursement_date)
                Me.columnannual_income = New Global.System.Data.DataColumn("annual_income", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnannual_income)
                ' si is the first of six Integer columns. Because Integer is a value type, it gets
                ' no MaxLength, and it is set to ReadOnly further down like every other column.
                Me.columnsi = New Global.System.Data.DataColumn("si", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsi)
                Me.columnRiskProfile = New Global.System.Data.DataColumn("RiskProfile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRiskProfile)
                Me.columnres_own_ship = New Global.System.Data.DataColumn("res_own_ship", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnres_own_ship)
                Me.columnno_depend = New Global.System.Data.DataColumn("no_depend", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnno_depend)
                Me.columnself_employed = New Global.System.Data.DataColumn("self_employed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnself_employed)
                Me.columnoccupation = New Global.System.Data.DataColumn("occupation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnoccupation)
                Me.columnEmployer = New Global.System.Data.DataColumn("Employer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmployer)
                Me.columnsource_of_funds = New Global.System.Data.DataColumn("source_of_funds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsource_of_funds)
                Me.columnsource_of_funds_remarks = New Global.System.Data.DataColumn("source_of_funds_remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsource_of_funds_remarks)
                Me.columnmom_maid_name = New Global.System.Data.DataColumn("mom_maid_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmom_maid_name)
                Me.columninc_prov_rel = New Global.System.Data.DataColumn("inc_prov_rel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columninc_prov_rel)
                Me.columnepfss = New Global.System.Data.DataColumn("epfss", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnepfss)
                Me.columncrs_ind_clnt = New Global.System.Data.DataColumn("crs_ind_clnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncrs_ind_clnt)
                Me.columncrs_ind_fr_tax_resident = New Global.System.Data.DataColumn("crs_ind_fr_tax_resident", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncrs_ind_fr_tax_resident)
                Me.columncrs_cp_fr_tax_resident = New Global.System.Data.DataColumn("crs_cp_fr_tax_resident", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncrs_cp_fr_tax_resident)
                Me.columnis_cooling_off = New Global.System.Data.DataColumn("is_cooling_off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnis_cooling_off)
                Me.columnmarital = New Global.System.Data.DataColumn("marital", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmarital)
                Me.columnOP_ip = New Global.System.Data.DataColumn("OP_ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOP_ip)
                Me.columnold_ic_type = New Global.System.Data.DataColumn("old_ic_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnold_ic_type)
                ' The constraints are set only after all fifty columns have been added. Each
                ' ReadOnly setting stops changes to that column once a row is attached, and each
                ' MaxLength setting rejects any string longer than the limit with an exception
                ' when it is assigned.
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
                ' A limit of 1 allows only an empty string or a single character. A two-character
                ' value such as "ab" throws when it is assigned to this column.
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
                ' dob allows up to eight characters: an eight-character string fits, while a
                ' nine-character string is rejected.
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
                Me.columnannual_income.MaxLength = 4
                ' Integer columns such as si only get ReadOnly, because MaxLength has no meaning
                ' for them.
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
                ' source_of_funds has the largest cap in the table at 8000 characters, twice the
                ' 4000 used by client_name, nationality, state, Employer and
                ' source_of_funds_remarks.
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
                ' crs_cp_fr_tax_resident is a String column with a one-character cap, while the
                ' two crs columns just before it are Integer columns with no cap. A value meant
                ' for it has to be a short string, not a number.
                Me.columncrs_cp_fr_tax_resident.ReadOnly = true
                Me.columncrs_cp_fr_tax_resident.MaxLength = 1
                Me.columnis_cooling_off.ReadOnly = true
                Me.columnis_cooling_off.MaxLength = 1
                Me.columnmarital.ReadOnly = true
                Me.columnmarital.MaxLength = 1
                Me.columnOP_ip.ReadOnly = true
                Me.columnOP_ip.MaxLength = 1
                Me.columnold_ic_type.ReadOnly = true
                ' old_ic_type is the last column added in InitClass, so its value goes last in the
                ' array used by AddSELDALIX_MstClientRow.
                Me.columnold_ic_type.MaxLength = 1
            End Sub
            
            ''' <summary>
            ''' Returns a new, detached row with typed access. It is not in the table until passed
            ''' to AddSELDALIX_MstClientRow, and its values must be set before that, because the
            ''' columns are ReadOnly once the row is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_MstClientRow() As SELDALIX_MstClientRow
                ' NewRow goes through NewRowFromBuilder, and the new row starts with the columns'
                ' default values, DBNull for every column here, until the caller sets them.
                Return CType(Me.NewRow,SELDALIX_MstClientRow)
            End Function
            
            ''' <summary>
            ''' Every row the table creates, through NewRow or when loading data, comes from here.
            ''' That is why casting any row in this table to SELDALIX_MstClientRow always succeeds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The builder is supplied by the base table, and the SELDALIX_MstClientRow
                ' constructor passes it on to DataRow. Rows cannot be built outside this path.
                Return New SELDALIX_MstClientRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it builds arrays of rows, so those
            ''' arrays hold SELDALIX_MstClientRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' If this type did not match the one NewRowFromBuilder creates, arrays of rows
                ' built by the base class would use a different element type from the rows
                ' actually stored in them.
                Return GetType(SELDALIX_MstClientRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so plain RowChanged handlers run before the typed
                ' event is raised.
                MyBase.OnRowChanged(e)
                ' The typed event is raised, and its argument object allocated, only when at least
                ' one handler is attached.
                If (Not (Me.SELDALIX_MstClientRowChangedEvent) Is Nothing) Then
                    ' The cast cannot fail, because NewRowFromBuilder makes every row in this
                    ' table an SELDALIX_MstClientRow.
                    RaiseEvent SELDALIX_MstClientRowChanged(Me, New SELDALIX_MstClientRowChangeEvent(CType(e.Row,SELDALIX_MstClientRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed, so a typed handler sees the row while the change
            ''' is still pending.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base RowChanging handlers run before the typed event.
                MyBase.OnRowChanging(e)
                If (Not (Me.SELDALIX_MstClientRowChangingEvent) Is Nothing) Then
                    ' The action passed on is the one from the base event, so handlers can tell an
                    ' add from a change or a commit by looking at e.Action.
                    RaiseEvent SELDALIX_MstClientRowChanging(Me, New SELDALIX_MstClientRowChangeEvent(CType(e.Row,SELDALIX_MstClientRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row has been deleted, once the base RowDeleted handlers have run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The row passed to handlers is already marked Deleted, so they should read its
                ' original values and not its current ones.
                If (Not (Me.SELDALIX_MstClientRowDeletedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClientRowDeleted(Me, New SELDALIX_MstClientRowChangeEvent(CType(e.Row,SELDALIX_MstClientRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a row is deleted, after the base RowDeleting handlers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' The typed Deleting event is raised only when a handler is attached, and the row
                ' it carries can still be read.
                If (Not (Me.SELDALIX_MstClientRowDeletingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClientRowDeleting(Me, New SELDALIX_MstClientRowChangeEvent(CType(e.Row,SELDALIX_MstClientRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Takes the row out of the table at once, whether or not the row exists in a data
            ''' source.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_MstClientRow(ByVal row As SELDALIX_MstClientRow)
                ' Rows.Remove is equal to calling Delete followed by AcceptChanges on that row.
                ' The row leaves no Deleted entry behind, so a later update through an adapter
                ' sends no delete for it. To have the delete sent, call Delete on the row instead.
                ' A row that is not in this table throws.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
