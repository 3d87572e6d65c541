Imports System.IO
Imports DevExpress.XtraEditors
Imports ObreRo
Imports Xunit

''' <summary>The shared helpers of ModClientUtility that the screens call.</summary>
Public Class ModClientUtilityTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own TestServer with a fresh
    ''' data folder and journal.
    ''' </summary>
    Private ReadOnly Server As New TestServer

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Dispose()
    End Sub

    <Fact>
    Public Sub QuickCMBLoadFillsTheLookupWithTheRowsOfGetLookUpData()
        ' The table is written with its schema, so the answer file holds the column definitions as
        ' well as the two rows.
        Dim Currencies As New DataTable("GeneralLookUp")
        Currencies.Columns.Add("qCurrencyCode")
        Currencies.Columns.Add("CurrencyName")
        Currencies.Rows.Add("MYR", "Ringgit")
        Currencies.Rows.Add("USD", "US Dollar")
        Using Text As New StringWriter
            Currencies.WriteXml(Text, XmlWriteMode.WriteSchema)
            ' The server answers every GetLookUpData request with this one file, whatever table is
            ' asked for. The journal assertion below is therefore the only check of which table
            ' the key selected.
            Server.WriteData("UtilityService", "GetLookUpData", Text.ToString())
        End Using
        Server.Start()
        Dim Lookup As New LookUpEdit

        ' The key decides both the table name sent to the server and the value and display
        ' columns. The asserts below check that mapping for "CURRENCYSDF".
        ModClientUtility.QuickCMBLoad("CURRENCYSDF", Lookup)

        Assert.Contains("v_sTableName = aaDORDAVIOCurrencyCalsavo", Server.Journal)
        Assert.Equal("qCurrencyCode", Lookup.Properties.ValueMember)
        Assert.Equal("CurrencyName", Lookup.Properties.DisplayMember)
        Assert.Equal(2, CType(Lookup.Properties.DataSource, DataTable).Rows.Count)
        ' Setting EditValue to a value-member key makes the editor show the matching display
        ' column, so "USD" shows "US Dollar". This proves the binding, not just the row count.
        Lookup.EditValue = "USD"
        Assert.Equal("US Dollar", Lookup.Text)
    End Sub

    <Fact>
    Public Sub ViewReportLogsOnWithAPasswordThatHoldsAnEqualsSign()
        ' The third string holds a second "=", so the test expects everything after the first "="
        ' to be kept as the password.
        Server.WriteData("RadarReportService", "GetConnectionInfo",
            <ArrayOfString><string>Data Source=DBHOST</string><string>User ID=rpt</string><string>Password=pw=1</string></ArrayOfString>.ToString())
        Server.Start()
        Dim Report As String = Path.Combine(Server.DataFolder, "Orders.rpt")
        ' The report file sits in the data folder, so the server's Dispose deletes it along with
        ' the rest.
        File.WriteAllText(Report, <NewDataSet><Orders><OrderNo>UT001</OrderNo></Orders></NewDataSet>.ToString())

        Using Host As New Panel
            ModClientUtility.ViewReport("", Report, Host.Controls)

            ' ViewReport puts a control named "CrystalReportViewer" into the given collection. The
            ' late-bound chain below reads the logon info of its report's first table.
            Dim Viewer As Object = Host.Controls("CrystalReportViewer")
            Assert.Equal("pw=1", Viewer.ReportSource.Database.Tables(0).LogOnInfo.ConnectionInfo.Password)
        End Using
    End Sub

    ' The server answers every GetCompanySetting with the one value of its data file, so each test
    ' sets all the password rules (minimum length and counts, repeats allowed, history barred) at once.
    Private Sub StartWithPasswordSettings(ByVal Value As String)
        ' WriteData runs before Start, so the settings answer exists from the first request.
        Server.WriteData("UtilityService", "GetCompanySetting", Value)
        Server.Start()
    End Sub

    <Fact>
    Public Sub ValidatePasswordGivesTheFirstRuleThePasswordBreaks()
        ' The rules are checked in order, and only the first one broken is returned. "Ab1!" meets
        ' every count but is refused as equal to the user ID. "ab1" lacks both an uppercase and a
        ' special character, yet only the uppercase rule is reported.
        StartWithPasswordSettings("1")

        Assert.Equal("Password cannot same as User ID.", ModClientUtility.ValidatePassword("Ab1!", "Ab1!"))
        Assert.Equal("Password must contain at least 1 Uppercase character(s).", ModClientUtility.ValidatePassword("TESTER", "ab1"))
        Assert.Equal("Password must contain at least 1 Special character(s).", ModClientUtility.ValidatePassword("TESTER", "Ab1"))
        Assert.Equal("Success", ModClientUtility.ValidatePassword("TESTER", "Ab1!"))
    End Sub

    <Fact>
    Public Sub ValidatePasswordRefusesARestrictedOrAPreviousPassword()
        ' The restricted list holds one entry, and a password equal to it is refused before any
        ' history check.
        Server.WriteData("SettingService", "Get_UserRestrictedPassword",
            <DocumentElement><_UserRestrictedPassword><qRestrictedPassword>Passw0rd!</qRestrictedPassword><KeyInDate>2024-01-01T00:00:00</KeyInDate><KeyInBy>ADMIN</KeyInBy></_UserRestrictedPassword></DocumentElement>.ToString())
        StartWithPasswordSettings("1")
        Assert.Equal("Password are restricted by the system.", ModClientUtility.ValidatePassword("TESTER", "Passw0rd!"))

        ' Data files are read at each request, so answers written after Start still apply.
        ' EncryptString returns the history's stored string for any input, so whatever password is
        ' typed matches the history. The journal then shows the plain password was the one sent
        ' for encryption.
        Server.WriteData("SettingService", "EncryptString", "x8Fq2")
        Server.WriteData("SettingService", "Get_UserPasswordHstByUserID",
            <DocumentElement><_UserPasswordHst><U_ID>TESTER</U_ID><Password>x8Fq2</Password><KeyInDate>2024-01-01T00:00:00</KeyInDate></_UserPasswordHst></DocumentElement>.ToString())
        Assert.Equal("Password are used before and restricted by system.", ModClientUtility.ValidatePassword("TESTER", "Old9#pass"))
        Assert.Contains("v_sString = Old9#pass", Server.Journal)
    End Sub

    <Fact>
    Public Sub ValidatePasswordRefusesARepeatedCharacterWhereTheRulesBarIt()
        ' With every setting "0", no count is required and repeats are barred.
        StartWithPasswordSettings("0")

        ' "Abcb1" repeats 'b'. "AbcB1" passes, so 'b' and 'B' count as different characters.
        Assert.Equal("Password cannot contain repeated character.", ModClientUtility.ValidatePassword("TESTER", "Abcb1"))
        Assert.Equal("Success", ModClientUtility.ValidatePassword("TESTER", "AbcB1"))
    End Sub

    <Fact>
    Public Sub GeneratePasswordHasTheMinimumCountOfEachKindOfCharacter()
        ' With each minimum set to 2 across four kinds, 2 × 4 gives 8. The length check shows
        ' nothing is added beyond the minimums.
        StartWithPasswordSettings("2")

        Dim Password As String = ModClientUtility.GeneratePassword()

        Assert.Equal(8, Password.Length)
        For Each Kind As String In {"[0-9]", "[a-z]", "[A-Z]", "[!@#$%^&*]"}
            Assert.Equal(2, System.Text.RegularExpressions.Regex.Matches(Password, Kind).Count)
        Next
    End Sub

    <Fact>
    Public Sub GetFormatStringGivesTheCustomFormatTwoDecimalsByDefault()
        ' No server is started, so this format comes without any service call.
        Assert.Equal("##,###,##0.00;(##,###,##0.00)", ModClientUtility.GetFormatString("CUST"))
    End Sub

End Class
