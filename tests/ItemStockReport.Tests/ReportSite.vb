Imports System.IO
Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports Npgsql

''' <summary>
''' The running site (site.sh starts it) and its database, filled once with the tests' own rows.
''' </summary>
Public Class ReportSite

    Public Const BaseUrl As String = "http://127.0.0.1:8080/"
    Public ReadOnly SourceFolder As String

    Public Sub New()
        Dim folder As String = AppContext.BaseDirectory
        Do Until File.Exists(Path.Combine(folder, "src", "web.config"))
            folder = Path.GetDirectoryName(folder)
        Loop
        SourceFolder = Path.Combine(folder, "src")
        Dim config = XDocument.Load(Path.Combine(SourceFolder, "web.config"))
        Dim connectionString As String = config...<connectionStrings>.<add>.First().@connectionString
        Using connection As New NpgsqlConnection(connectionString)
            connection.Open()
            Using command As New NpgsqlCommand(
                "TRUNCATE stock, item, user_outlet, outlet, hospital RESTART IDENTITY CASCADE;" &
                "INSERT INTO hospital VALUES ('TH', 'Test Hospital', 'Ring Road', '111 222'), ('TH2', 'Other Hospital', '', '');" &
                "INSERT INTO outlet VALUES ('TA', 'TH', 'Alpha Store'), ('TB', 'TH', 'Beta Pharmacy'), ('TC', 'TH', 'Gamma Ward'), ('TD', 'TH2', 'Delta Store');" &
                "INSERT INTO user_outlet VALUES ('T1', 'TA'), ('T1', 'TB'), ('T1', 'TD'), ('T2', 'TC');" &
                "INSERT INTO item (item_name, item_alias, category) VALUES ('Paracetamol 500mg', 'PCM', 'Tablets')," &
                " ('Amoxicillin 250mg', 'AMX', 'Capsules'), ('Cotton Roll', 'CTN', 'Consumables'), ('Ibuprofen 400mg', 'IBU', 'Tablets');" &
                "INSERT INTO stock VALUES ('TA', 1, 10, 2), ('TB', 1, 5, 1), ('TA', 2, 0, 0), ('TB', 2, 7, 0), ('TA', 3, 0, 0), ('TB', 3, 0, 0), ('TA', 4, 3, 0);",
                connection)
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>A browser of its own (own cookies, so its own session); redirects are not followed.</summary>
    Public Shared Function NewBrowser() As HttpClient
        Return New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer, .AllowAutoRedirect = False}) With {.BaseAddress = New Uri(BaseUrl)}
    End Function

    ''' <summary>Signs in through the stand-in as user T1 of hospital TH and returns the report page.</summary>
    Public Shared Function SignIn(ByVal browser As HttpClient) As String
        browser.GetAsync("SignIn.aspx?UserCode=T1&HoCode=TH&UserName=Tester%20One&IndentOutletName=Alpha%20Store").Result.Dispose()
        Return browser.GetStringAsync("ItemStockReport.aspx").Result
    End Function

    ''' <summary>
    ''' Posts the page's form as a browser does: its hidden fields, the filter fields (all outlets,
    ''' stock type S, no text) and then the given name/value pairs, such as the clicked button's name.
    ''' </summary>
    Public Shared Function Post(ByVal browser As HttpClient, ByVal page As String, ByVal ParamArray pairs() As String) As HttpResponseMessage
        Dim fields As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(page, "<input[^>]*type=""hidden""[^>]*>")
            Dim value As Match = Regex.Match(input.Value, "value=""([^""]*)""")
            fields(Regex.Match(input.Value, "name=""([^""]*)""").Groups(1).Value) = WebUtility.HtmlDecode(value.Groups(1).Value)
        Next
        fields("ddlOutlet") = "--All--"
        fields("selStockType") = "S"
        fields("txtCategory") = ""
        fields("txtItemAlias") = ""
        fields("txtItem") = ""
        For i As Integer = 0 To pairs.Length - 1 Step 2
            fields(pairs(i)) = pairs(i + 1)
        Next
        Return browser.PostAsync("ItemStockReport.aspx", New FormUrlEncodedContent(fields)).Result
    End Function

    Public Shared Function PostForPage(ByVal browser As HttpClient, ByVal page As String, ByVal ParamArray pairs() As String) As String
        Return Post(browser, page, pairs).Content.ReadAsStringAsync().Result
    End Function

    ''' <summary>The report table's rows, each as its visible cells joined by "|".</summary>
    Public Shared Function Rows(ByVal html As String) As List(Of String)
        Dim body As String = Regex.Match(html, "<tbody>(.*?)</tbody>", RegexOptions.Singleline).Groups(1).Value
        Return (From row As Match In Regex.Matches(body, "<tr>(.*?)</tr>", RegexOptions.Singleline)
                Select String.Join("|", From cell As Match In Regex.Matches(row.Groups(1).Value, "<td[^>]*>\s*(.*?)\s*</td>", RegexOptions.Singleline)
                                        Select cell.Groups(1).Value)).ToList()
    End Function

End Class
