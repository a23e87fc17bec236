Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions
Imports Xunit

''' <summary>
''' The Item Stock Report's jobs, through the running site as a browser uses it.
''' </summary>
Public Class ItemStockReportTests
    Implements IClassFixture(Of ReportSite)

    ''' <summary>
    ''' xUnit builds one ReportSite per class, so the database is reseeded once and every test here
    ''' reads the same rows.
    ''' </summary>
    Private ReadOnly site As ReportSite
    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own cookies and therefore a
    ''' fresh session.
    ''' </summary>
    Private ReadOnly browser As Net.Http.HttpClient = ReportSite.NewBrowser()

    Public Sub New(ByVal site As ReportSite)
        Me.site = site
    End Sub

    ''' <summary>
    ''' Signs in first, then posts with Post's defaults (all outlets, stock type S, empty text),
    ''' overridden by the pairs and the Search click; Search("ddlOutlet", "TA") posts ddlOutlet=TA
    ''' and imgsearch=Search.
    ''' </summary>
    Private Function Search(ByVal ParamArray pairs() As String) As String
        Return ReportSite.PostForPage(browser, ReportSite.SignIn(browser), pairs.Concat({"imgsearch", "Search"}).ToArray())
    End Function

    ' Opening the report
    <Fact>
    Public Sub OpeningWithoutSessionSendsToSignIn()
        ' No sign-in has happened in this browser, and redirects are not followed, so the 302
        ' itself can be checked.
        Dim response = browser.GetAsync("ItemStockReport.aspx").Result
        Assert.Equal(HttpStatusCode.Found, response.StatusCode)
        Assert.Equal("/SignIn.aspx", response.Headers.Location.OriginalString)
    End Sub

    <Fact>
    Public Sub OpeningSignedInListsAllThenTheUsersOutletsOfTheHospital()
        Dim page As String = ReportSite.SignIn(browser)
        ' Both drop-downs are matched: outlets first, then stock types. T1 is also linked to TD,
        ' but TD belongs to hospital TH2, and TC belongs to T2, so only TA and TB appear.
        Dim options = From m As Match In Regex.Matches(page, "<option[^>]*value=""([^""]*)"">([^<]*)</option>")
                      Select m.Groups(2).Value
        Assert.Equal({"--All--", "Alpha Store", "Beta Pharmacy", "Stock", "Nil Stock", "All"}, options.ToArray())
    End Sub

    ' Searching stock
    <Fact>
    Public Sub SearchingOneOutletShowsItsHeadingRowItemsAndButtons()
        Dim page As String = Search("ddlOutlet", "TA")
        ' At TA with mode S, the seeded rows give Paracetamol 10 and 2 and Ibuprofen 3 and 0.
        ' Amoxicillin and Cotton have nil stock there, so they are left out, and the heading row
        ' comes first.
        Assert.Equal({"Outlet - Alpha Store", "1|Tablets|IBU|Ibuprofen 400mg|3.00|0.00", "2|Tablets|PCM|Paracetamol 500mg|10.00|2.00"}, ReportSite.Rows(page))
        Assert.Contains("colspan=""6""", page)
        Assert.Contains("name=""imgbtn_excel""", page)
        Assert.Contains("name=""btnWord""", page)
        Assert.Contains("name=""imgbtn_print""", page)
    End Sub

    <Fact>
    Public Sub SearchingWithNoRowsWarnsAndHidesTheButtons()
        ' The search page is reposted so its hidden fields carry forward. Post resets ddlOutlet to
        ' all outlets because no pair overrides it.
        Dim page As String = ReportSite.PostForPage(browser, Search("ddlOutlet", "TA"), "txtItem", "no such item", "imgsearch", "Search")
        Assert.Contains("ShowError('Warning','No data found ');", page)
        Assert.Empty(ReportSite.Rows(page))
        Assert.DoesNotContain("name=""imgbtn_excel""", page)
        Assert.DoesNotContain("name=""btnWord""", page)
        Assert.DoesNotContain("name=""imgbtn_print""", page)
    End Sub

    ''' <summary>
    ''' Downloads an export twenty times, each after the page's jQuery script as a browser loads
    ''' it (a request of another kind just before makes the end of the download likelier to be
    ''' lost under Mono); each file must end with the printed-user row, with no page after it.
    ''' </summary>
    Private Function Download(ByVal page As String, ByVal ParamArray pairs() As String) As Net.Http.HttpResponseMessage
        Dim response As Net.Http.HttpResponseMessage = Nothing
        For i As Integer = 1 To 20
            ' Disposing the response frees the connection before the export post that follows.
            browser.GetAsync("node_modules/jquery/dist/jquery.min.js").Result.Dispose()
            ' Every round posts the same page, so each download comes from the same form state.
            response = ReportSite.Post(browser, page, pairs)
            Dim file As String = response.Content.ReadAsStringAsync().Result
            Assert.EndsWith("</tr>", file)
            Assert.DoesNotContain("<form", file)
        Next
        Return response
    End Function

    ' Excel export, and the log of the ended request
    <Fact>
    Public Sub ExcelExportDownloadsHeaderTableAndPrintedUserAndLogsTheEndedRequest()
        ' The outlet pair is repeated because Post would otherwise send all outlets.
        Dim response = Download(Search("ddlOutlet", "TA"), "ddlOutlet", "TA", "imgbtn_excel", "Excel")
        Dim file As String = response.Content.ReadAsStringAsync().Result
        Assert.Equal("OnlineItemStockReport.xls", response.Content.Headers.ContentDisposition.FileName)
        Assert.StartsWith("<center><span style='color:Purple'><b>Test Hospital</b><br/>Ring Road<br />111 222</span></center>", file)
        Assert.Contains("Online Item Stock Report", file)
        ' The three rows are the outlet heading row plus the two TA items in stock.
        Assert.Equal(3, ReportSite.Rows(file).Count)
        Assert.Contains(">Tester One </td>", file)
        ' Response.End ends the download by aborting the thread; the handler's error path logs that.
        Dim log As String = IO.File.ReadAllText(Path.Combine(site.SourceFolder, "App_Data", "ErrorLog.txt"))
        Assert.Matches("Method : imgxls_button_Click , Exception: .*\r?\nSystem.Threading.ThreadAbortException", log)
    End Sub

    <Fact>
    Public Sub ExcelButtonIsAFullPostbackAsWordIs()
        ' The third array in the _updateControls call lists the controls that make full, not
        ' partial, postbacks; a download needs a full postback.
        Dim fullPostbacks As String = Regex.Match(ReportSite.SignIn(browser), "_updateControls\(\[[^\]]*\], \[[^\]]*\], \[([^\]]*)\]").Groups(1).Value
        Assert.Contains("'btnWord'", fullPostbacks)
        Assert.Contains("'imgbtn_excel'", fullPostbacks)
    End Sub

    ' Word export
    <Fact>
    Public Sub WordExportDownloadsTheTableTitledWithTheSessionsOutlet()
        ' Search() covers all outlets, yet the title still shows Alpha Store, the IndentOutletName
        ' that SignIn put in the session.
        Dim response = Download(Search(), "btnWord", "Word")
        Dim file As String = response.Content.ReadAsStringAsync().Result
        Assert.Equal("OnlineItemStockReport.doc", response.Content.Headers.ContentDisposition.FileName)
        Assert.Contains("<b>Item Stock</b>  (Outlet : Alpha Store )", file)
        ' With all outlets there is no heading row; the three rows are the three items with stock
        ' in any outlet.
        Assert.Equal(3, ReportSite.Rows(file).Count)
        Assert.Contains(">Tester One </td>", file)
    End Sub

    ' Printing
    <Fact>
    Public Sub HiddenPrintButtonClicksThePrintButtonInTheBrowser()
        Dim page As String = ReportSite.PostForPage(browser, Search(), "btnPrint1", "Print")
        Assert.Contains("$('#imgbtn_print').click();", page)
        Assert.Contains("Print[Alt+P]", page)
        Assert.DoesNotContain("ShowError('Warning'", page)
    End Sub

    <Fact>
    Public Sub HiddenPrintButtonAfterASearchWithNoRowsWarns()
        ' txtItem is sent again because Post would otherwise send it empty.
        Dim page As String = ReportSite.PostForPage(browser, Search("txtItem", "no such item"), "txtItem", "no such item", "btnPrint1", "Print")
        Assert.Contains("ShowError('Warning','No data found ');", page)
    End Sub

    ' Closing
    <Fact>
    Public Sub CloseClearsTheTableHidesTheButtonsAndForgetsTheRows()
        ' Posting __EVENTTARGET as btnhidCancel acts like a script postback from the hidden Close
        ' control. The posted TA and Z must come back as --All-- and S.
        Dim page As String = ReportSite.PostForPage(browser, Search("ddlOutlet", "TA"), "ddlOutlet", "TA", "selStockType", "Z", "__EVENTTARGET", "btnhidCancel")
        Assert.Empty(ReportSite.Rows(page))
        Assert.DoesNotContain("name=""btnWord""", page)
        Assert.Matches("<option selected=""selected"" value=""--All--"">", page)
        Assert.Matches("<option selected=""selected"" value=""S"">", page)
        ' Ctrl+P after Close finds no rows to print.
        Assert.Contains("ShowError('Warning','No data found ');", ReportSite.PostForPage(browser, page, "btnPrint1", "Print"))
    End Sub

    ' The rules the search rests on
    <Fact>
    Public Sub StockModeSListsItemsInStockAndZItemsWithNilStock()
        ' At TA, Paracetamol has 10 + 2 > 0 and Ibuprofen has 3 > 0, so they fall under S;
        ' Amoxicillin and Cotton Roll have 0 + 0, so they fall under Z.
        Assert.Equal({"Tablets|Ibuprofen", "Tablets|Paracetamol"}, Names(Search("ddlOutlet", "TA", "selStockType", "S")))
        Assert.Equal({"Capsules|Amoxicillin", "Consumables|Cotton"}, Names(Search("ddlOutlet", "TA", "selStockType", "Z")))
    End Sub

    <Fact>
    Public Sub StockTypeAllListsItemsInStockAndWithNilStock()
        ' The All option's value is read from the page rather than assumed. Rows are ordered by
        ' category: Capsules, Consumables, Tablets.
        Dim all As String = Regex.Match(ReportSite.SignIn(browser), "<option value=""([^""]*)"">All</option>").Groups(1).Value
        Assert.Equal({"Capsules|Amoxicillin", "Consumables|Cotton", "Tablets|Ibuprofen", "Tablets|Paracetamol"}, Names(Search("ddlOutlet", "TA", "selStockType", all)))
    End Sub

    <Fact>
    Public Sub ItemAliasAndCategoryMatchAnyPartOfTheNameIgnoringCase()
        ' CETAM matches inside "paracetamol" once lowercased, mx matches the alias AMX, and tab
        ' matches the category Tablets.
        Assert.Equal({"Tablets|Paracetamol"}, Names(Search("txtItem", "CETAM")))
        Assert.Equal({"Capsules|Amoxicillin"}, Names(Search("txtItemAlias", "mx")))
        Assert.Equal({"Tablets|Ibuprofen", "Tablets|Paracetamol"}, Names(Search("txtCategory", "tab")))
    End Sub

    <Fact>
    Public Sub AllOutletsSumsEachItemWithoutAHeadingRow()
        ' Across outlets, Paracetamol sums 10 + 5 = 15 with loose 2 + 1 = 3, and Amoxicillin sums
        ' 0 + 7 = 7. Cotton's total of 0 fails mode S, so Sl runs 1 to 3 over the rows that
        ' remain.
        Assert.Equal({"1|Capsules|AMX|Amoxicillin 250mg|7.00|0.00", "2|Tablets|IBU|Ibuprofen 400mg|3.00|0.00", "3|Tablets|PCM|Paracetamol 500mg|15.00|3.00"},
                     ReportSite.Rows(Search()))
    End Sub

    ''' <summary>Category and first word of the item of each row.</summary>
    Private Shared Function Names(ByVal page As String) As String()
        ' Rows without "|" are single-cell heading rows and are dropped. Cells 1 and 3 are the
        ' category and the item, and only the item's first word is kept.
        Return ReportSite.Rows(page).Where(Function(row) row.Contains("|")).
            Select(Function(row) row.Split("|"c)(1) & "|" & row.Split("|"c)(3).Split(" "c)(0)).ToArray()
    End Function

End Class
