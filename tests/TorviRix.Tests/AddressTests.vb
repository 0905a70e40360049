Imports System.IO
Imports System.Text.RegularExpressions
Imports TorviRix.src.util

''' <summary>Install and config paths, domains, report URLs and the payment URL.</summary>
Public Class AddressTests
    Inherits TestBase

    Private ReadOnly sv As New SetValue

    ''' <summary>The code joins with backslashes; the tests run with MONO_IOMAP=all, as the program does.</summary>
    <Fact>
    Public Sub UsersGetTheirRootAndConfigFolderUnderHome()
        Dim docs = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Dim root = Path.Combine(docs, "Lorsarix")
        Dim conf = Path.Combine(root, "conf")
        ' Remembers which folders were there before, so the cleanup removes only what the call
        ' under test created.
        Dim rootExisted = Directory.Exists(root), confExisted = Directory.Exists(conf)
        Try
            ' RT01 is a regular user here: both paths sit under My Documents, the config one as a
            ' conf folder inside the root.
            Assert.Equal(docs & "\Lorsarix", sv.GetLorsarixRootPath("RT01"))
            Assert.Equal(docs & "\Lorsarix\conf", sv.GetLorsarixConfigPath("RT01"))
            ' Asking for the config path is expected to create the conf folder on disk, not just
            ' to return its name.
            Assert.True(Directory.Exists(conf))
        Finally
            ' Deletes only when conf is new. If the root already existed, just conf goes;
            ' otherwise the whole new root goes, which takes conf with it.
            If Not confExisted AndAlso Directory.Exists(conf) Then Directory.Delete(If(rootExisted, conf, root), True)
        End Try
    End Sub

    <Theory>
    <InlineData("ASX")>
    <InlineData("")>
    Public Sub DevelopmentUserAndNoUserGetTheParentOfTheStartupFolder(rtCd As String)
        Dim startup = Windows.Forms.Application.StartupPath
        ' GetDirectoryName drops the last segment of the startup path, so the expected root is one
        ' level above it, both for the ASX code and for the empty code.
        Assert.Equal(Path.GetDirectoryName(startup), sv.GetLorsarixRootPath(rtCd))
    End Sub

    ''' <summary>
    ''' Mode 91 expects a plain-http API domain that differs from the web domain. Mode 94 expects
    ''' one test domain for both, and the empty mode the default domain for both.
    ''' </summary>
    <Theory>
    <InlineData("91", "http://api.booking-portal.example", "https://intl.booking-portal.example")>
    <InlineData("94", "https://test.intl.booking-portal.example", "https://test.intl.booking-portal.example")>
    <InlineData("", "https://www.booking-portal.example", "https://www.booking-portal.example")>
    Public Sub ConnectionModePicksTheDomains(mode As String, api As String, web As String)
        Assert.Equal(api, sv.GetAPI_DOMAIN(mode))
        Assert.Equal(web, sv.GetWEB_DOMAIN(mode))
    End Sub

    ''' <summary>
    ''' Builds the one-employee DataSet that the report methods read. CONNECTION_MODE is added only
    ''' when a mode is passed, so User() also covers a table without that column. The password holds
    ''' an ampersand and a space to show query escaping.
    ''' </summary>
    Private Function User(Optional mode As String = Nothing) As DataSet
        Dim emp = Table("M012_RT_EMP", "RT_CD,EMP_CD,PASSWORD", {"RT01", "E1", "p&w d"})
        If mode IsNot Nothing Then
            emp.Columns.Add("CONNECTION_MODE")
            emp.Rows(0)("CONNECTION_MODE") = mode
        End If
        Return SetOf(emp)
    End Function

    <Fact>
    Public Sub EstimateReportUrlCarriesTheUserAndDefaults()
        Dim url = New ReportUtil().GetReport001Url("R1", "", "", "N1", "02", User())

        ' The empty second and third arguments come out as SITE_CD=01 and lang=1. The password's &
        ' becomes %26 and its space becomes +.
        Assert.Equal("https://www.reports.example/lorsarixrrreport/ui/page/common/reportmanager.aspx?REPORT_ID=Report001" &
                     "&RT_CD=RT01&EMP_CD=E1&PASSWORD=p%26w+d&RES_NO=R1&SITE_CD=01&lang=1&REPORT_KBN=02&NAME_NO=N1", url)
    End Sub

    ''' <summary>
    ''' Modes 3, 92 and 1 each expect a different report server, and all three put the
    ''' LorsarixRRReport path, in this casing, right after it.
    ''' </summary>
    <Theory>
    <InlineData("3", "http://192.168.222.11/")>
    <InlineData("92", "https://test.intl.booking-portal.example/")>
    <InlineData("1", "https://www.reports.example/")>
    Public Sub ConnectionModePicksTheReportServer(mode As String, server As String)
        Dim url = New ReportUtil().GetReport004Url("R1", "02", "2", User(mode))

        Assert.StartsWith(server & "LorsarixRRReport/", url)
        Assert.EndsWith("&RES_NO=R1&SITE_CD=02&lang=2", url)
    End Sub

    <Fact>
    Public Sub ReportUrlsEncodeTextAndChooseTheNumberGiven()
        Dim report As New ReportUtil

        ' Report003 expects the name as percent-encoded bytes, the space in PAYMENT_OF as +, and
        ' the receipt date with its slashes kept.
        Assert.EndsWith("&NAME=%e5%b1%b1%e7%94%b0&PRICE=1000&RECEIPT_DATE=2024/07/01&PAYMENT_OF=a+b&lang=1",
                        report.GetReport003Url("R1", "", "山田", "1000", "a b", "2024/07/01", "", User()))
        ' Report013 ends with RES_NO when the second argument is empty; when that argument is
        ' given, ESTIMATE_NO takes its place.
        Assert.EndsWith("&W_SEQ=3&lang=1&RES_NO=R1", report.GetReport013Url("R1", "", "", "3", "", User()))
        Assert.EndsWith("&W_SEQ=3&lang=1&ESTIMATE_NO=E9", report.GetReport013Url("R1", "E9", "", "3", "", User()))
        Assert.EndsWith("&RES_NO=R1&SEQ=2", report.GetReport008Url("R1", "2", User()))
    End Sub

    <Fact>
    Public Sub PaymentUrlEncodesNamesInShiftJisAndMakesTheSidUnique()
        Dim url = New DigitalCheckUtil().createGetUrl("IP1", "S1", "山田", "太郎", "ヤマダ", "タロウ", "100", "0001", "東京", "1-1",
                                                        "0312345678", "a@example.com", "F", "ツアー", "5000", "20240701", "1", "http://ok")

        ' SID must be the given S1 followed by one to three digits, and the name fields are
        ' expected as percent-encoded bytes.
        Assert.Matches("^https://www\.digitalcheck\.jp/settle/settle3/bp3\.dll\?IP=IP1&SID=S1\d{1,3}&NAME1=%8eR%93c&NAME2=%91%be%98Y&", url)
        Assert.EndsWith("&ADR1=%93%8c%8b%9e&ADR2=1-1&TEL=0312345678&MAIL=a@example.com&FUKA=F&N1=%83c%83A%81%5b" &
                        "&K1=5000&KIGEN=20240701&RT=1&OKURL=http://ok", url)
        ' Twenty calls with the same empty inputs must all give different URLs, which exercises
        ' the generated SID suffix.
        Dim urls = Enumerable.Range(0, 20).Select(Function(i) New DigitalCheckUtil().createGetUrl("IP1", "S1", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")).ToList()
        Assert.Equal(20, urls.Distinct().Count())
    End Sub

End Class
