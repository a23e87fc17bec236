' Builds a page that lists item stock by outlet, filtered by item, alias, category and stock type,
' and lets the user export the list to Excel or Word or print it. On first load the outlet list is
' filled from the session's head-office and user codes, with an "--All--" entry at index 0 that
' means no outlet filter. A search maps the stock-type choice to a mode, fetches rows through
' IndentBLL, keeps the table in ViewState and binds it to a repeater. When one outlet is chosen, a
' heading row is put at the top, and the bind handler stretches that row across the table. The
' export handlers write the bound repeater's HTML between a hospital header and a footer naming
' the printing user, and the cancel handler clears the results and the stored table.
Imports System
Imports System.Data
Imports System.Web.UI.WebControls
Imports System.IO
Imports System.Web.HttpContext
Imports System.Text


Imports Cylaza.Mediware.CAS.Domain

Partial Class Indent_ItemStockReport
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Dim objGenFun As New GenFunction
    ''' <summary>
    ''' A new page object is made for each request, so these tables start empty on every postback;
    ''' the last search result comes back only through ViewState("DtList").
    ''' </summary>
    Private _dt As New DataTable
    Private _dtFetch As New DataTable
    Private _DtList As New DataTable
    Private Outlets As New DataTable
    Private _genFun As New GenFunction

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        objGenFun.CheckSession()
        ' The outlet list is bound only on the first load, so a postback does not rebind it and
        ' reset the user's chosen outlet.
        If Not IsPostBack Then
            fillComboOutlet()
            selStockType.SelectedIndex = 0
        End If
    End Sub

    Public Sub fillComboOutlet()
        Try
            Dim dtCombo As DataTable = New DataTable
            Dim dtOutlets As DataTable = New DataTable
            Dim objBB As New IndentBLL
            dtCombo = objBB.GetOutletList(CStr(Session("HoCode")), CStr(Session("UserCode")), "")
            Dim i As Integer
            ' Each outlet name is changed to proper case before binding; for example "MAIN STORE"
            ' is shown as "Main Store".
            For i = 0 To dtCombo.Rows.Count - 1
                dtCombo.Rows(i)("OUC_DESC") = StrConv(dtCombo.Rows(i)("OUC_DESC").ToString, VbStrConv.ProperCase)
            Next
            ddlOutlet.DataSource = dtCombo
            ddlOutlet.DataTextField = "OUC_DESC"
            ddlOutlet.DataValueField = "OU_CODE"
            ddlOutlet.DataBind()
            ' "--All--" is inserted after DataBind so that it sits at index 0, which LoadItems
            ' reads as "no outlet filter".
            ddlOutlet.Items.Insert(0, "--All--")
            ddlOutlet.SelectedIndex = 0
        Catch ex As Exception
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub


    Public Sub LoadItems(ByVal mode As String)
        Dim Code As String = ""
        ' The display text is kept for the heading row, while the outlet code sent to the query
        ' comes from SelectedValue.
        Dim str_Outlet As String = ddlOutlet.SelectedItem.Text
        Try

            ' Any real outlet passes its code to the query; index 0 ("--All--") sends an empty
            ' code, which also stops the heading row from being added.
            If ddlOutlet.SelectedIndex <> 0 Then
                Code = ddlOutlet.SelectedValue
                hidoucode.Value = Code
            End If

            If ddlOutlet.SelectedIndex = 0 Then
                Code = ""
                hidoucode.Value = Code
            End If

            If txtItem.Value = "" Then txtItem.Value = ""
            If txtItemAlias.Value = "" Then txtItemAlias.Value = ""
            If txtCategory.Value = "" Then txtCategory.Value = ""
            Dim objiBB As New IndentBLL
            _dt = objiBB.AllItemStockList(Code, txtItem.Value, txtItemAlias.Value, txtCategory.Value, mode)
            ' Kept for the postback that follows, where GetData reads it.
            ViewState("DtList") = _dt
            If Not IsNothing(_dt) Then
                If _dt.Rows.Count > 0 Then
                    ' _DtList and _dt are the same table object, so the heading row below is added
                    ' to both.
                    _DtList = _dt
                    ' When one outlet is chosen, a row whose only value is Sl is put at index 0;
                    ' for outlet "Central Store" its Sl is "Outlet - Central Store", which the
                    ' bind handler later shows as a wide heading.
                    If Code <> "" Then
                        Dim dr As DataRow
                        dr = _DtList.NewRow()
                        dr("Sl") = "Outlet - " & str_Outlet
                        _DtList.Rows.InsertAt(dr, 0)
                    End If
                    RptrStoreRequestTable.DataSource = _DtList
                    RptrStoreRequestTable.DataBind()
                    imgsearch.Focus()
                    RptrStoreRequestTable.Visible = True
                    imgbtn_excel.Visible = True
                    btnWord.Visible = True
                    imgbtn_print.Visible = True
                Else

                    ' An empty table is bound so that rows from an earlier search are cleared
                    ' before the repeater is hidden.
                    RptrStoreRequestTable.DataSource = New DataTable
                    objGenFun.RunScript(Me, "ShowError('Warning','No data found ');", True)
                    RptrStoreRequestTable.DataBind()
                    RptrStoreRequestTable.Visible = False
                    imgbtn_excel.Visible = False
                    btnWord.Visible = False
                    imgbtn_print.Visible = False

                End If
            Else

                RptrStoreRequestTable.DataSource = New DataTable
                objGenFun.RunScript(Me, "ShowError('Warning','No data found ');", True)
                RptrStoreRequestTable.DataBind()
                RptrStoreRequestTable.Visible = False
                imgbtn_excel.Visible = False
                btnWord.Visible = False
                imgbtn_print.Visible = False

            End If
        Catch ex As Exception
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub

    Protected Sub imgsearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgsearch.Click
        Try
            ' The stock-type choice sets the query mode and the hidden mode: "Z" gives Z and Z,
            ' "A" gives mode A but hidden mode K, and any other value gives S and S.
            Dim mode As String = "Z"
            If selStockType.Value = "Z" Then
                mode = "Z"
                hdnMode.Value = "Z"
            ElseIf selStockType.Value = "A" Then
                mode = "A"
                hdnMode.Value = "K"
            Else
                mode = "S"
                hdnMode.Value = "S"
            End If
            LoadItems(mode)
        Catch ex As Exception
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub

    Protected Sub RptrStoreRequestTable_ItemDataBound(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.RepeaterItemEventArgs) Handles RptrStoreRequestTable.ItemDataBound
        Dim i As Integer
        Dim hid As String

        ' Only data rows have the tdhidSlno cells, so header and footer items are skipped.
        If e.Item.ItemType = ListItemType.Item Or e.Item.ItemType = ListItemType.AlternatingItem Then
            hid = CType(e.Item.FindControl("tdhidSlno"), HtmlTableCell).InnerText
            ' A serial number such as "3" parses as an integer and the row is left as it is; the
            ' heading text "Outlet - Central Store" does not parse, so that row is turned into a
            ' heading.
            If Not Integer.TryParse(hid, i) Then
                ' The heading cell spans six columns and the other five cells are hidden, so the
                ' row keeps the table's width.
                CType(e.Item.FindControl("tdhidSlno"), HtmlTableCell).ColSpan = "6"
                CType(e.Item.FindControl("tdhidSlno"), HtmlTableCell).Style.Add("font-size", "18px")
                CType(e.Item.FindControl("tdhidSlno"), HtmlTableCell).Style.Add("text-align", "left")
                CType(e.Item.FindControl("tdhidSlno"), HtmlTableCell).Style.Add("color", "black")
                CType(e.Item.FindControl("tdhidSlno"), HtmlTableCell).Style.Add("font-weight", " bold")
                CType(e.Item.FindControl("tdhidSlno"), HtmlTableCell).Style.Add("font-family", " serif")
                CType(e.Item.FindControl("tdhidSlno1"), HtmlTableCell).Visible = False
                CType(e.Item.FindControl("tdhidSlno2"), HtmlTableCell).Visible = False
                CType(e.Item.FindControl("tdhidSlno3"), HtmlTableCell).Visible = False
                CType(e.Item.FindControl("tdhidSlno4"), HtmlTableCell).Visible = False
                CType(e.Item.FindControl("tdhidSlno5"), HtmlTableCell).Visible = False
            End If
        End If
    End Sub

    Protected Sub imgxls_button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgbtn_excel.Click

        Dim dt As New DataTable
        Dim Inscls As New InsuranceBLL
        Dim output_html As String
        Dim sb As New StringBuilder()
        Dim sw As New StringWriter(sb)
        Dim htw As New HtmlTextWriter(sw)
        Try
            output_html = hdn_value.Value
            Dim labelLit As New Literal
            labelLit.Text = hdn_value.Value
            ' The repeater is rendered into a buffer first, so its table can be written after the
            ' header lines below.
            RptrStoreRequestTable.RenderControl(htw)
            Response.AppendHeader("content-disposition", "attachment;filename=OnlineItemStockReport.xls")
            dt = Inscls.GetHospitalDetails()
            ' The hospital name, address and phone are taken from the first returned row, and the
            ' header is left out when no row comes back.
            If dt.Rows.Count > 0 Then
                Response.Write("<center><span style='color:Purple'><b>" & dt.Rows(0)("hoc_name").ToString & "</b><br/>" & dt.Rows(0)("Address").ToString & "<br />" & dt.Rows(0)("hoc_phone").ToString & "</span></center><br>")
            End If
            Response.Write("<span style='color:Maroon'><b>Online Item Stock Report</b><br /></span><br>")
            Response.Charset = ""
            Response.Cache.SetCacheability(HttpCacheability.NoCache)
            Response.ContentType = "application/vnd.ms-excel"
            EnableViewState = False
            Response.Write(sw.ToString)
            ' The footer row is written after the rendered repeater markup; Excel opens the whole
            ' response as an HTML document.
            Response.Write("<tr></tr>")
            Response.Write("<tr>")
            Response.Write("<td colspan='1'style='text-align: right; color:Purple;' >Printed User :</td>")
            Response.Write("<td colspan='2' style='text-align: Left; color:Purple;'>" & Session("UserName") & " </td>")
            Response.Write("<td colspan='1' style='text-align: right; color:Purple;'>Date Time :</td>")
            ' The timestamp format gives the short month name, the day, the year, the weekday name
            ' and 24-hour time.
            Response.Write("<td colspan='2' style='text-align: Left; color:Purple;'>" & Format(DateTime.Now, "MMM d yyyy dddd HH:mm:ss") & "</td>")
            Response.Write("</tr>")
            Current.ApplicationInstance.CompleteRequest()
            ' Response.End stops the request by raising ThreadAbortException; the catch logs it
            ' and then rethrows it so the abort is not swallowed.
            Response.End()
        Catch ex As Exception
            Dim _genFun As New GenFunction
            objGenFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & Current.Request.RawUrl, ex, "", "")
            If TypeOf ex Is System.Threading.ThreadAbortException Then Throw
        End Try
    End Sub


    Protected Sub btnWord_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWord.Click
        Dim dt As New DataTable
        Dim Inscls As New InsuranceBLL
        Dim output_html As String
        Dim sb As New StringBuilder()
        Dim sw As New StringWriter(sb)
        Dim htw As New HtmlTextWriter(sw)
        Try
            output_html = hdn_value.Value
            Dim labelLit As New Literal
            labelLit.Text = hdn_value.Value
            RptrStoreRequestTable.RenderControl(htw)
            Response.AppendHeader("content-disposition", "attachment;filename=OnlineItemStockReport.doc")
            dt = Inscls.GetHospitalDetails()
            If dt.Rows.Count > 0 Then
                Response.Write("<center><span style='color:Purple'><b>" & dt.Rows(0)("hoc_name").ToString & "</b><br/>" & dt.Rows(0)("Address").ToString & "<br />" & dt.Rows(0)("hoc_phone").ToString & "</span></center><br>")
            End If
            ' The title's outlet name comes from the session key IndentOutletName, not from the
            ' dropdown, so it may differ from the outlet used in the search.
            Response.Write("<span style='color:Maroon'><b>Item Stock</b>  (Outlet : " & System.Web.HttpContext.Current.Session("IndentOutletName") & " )<br /></span><br>")
            Response.Charset = ""
            Response.Cache.SetCacheability(HttpCacheability.NoCache)
            Response.ContentType = "application/msword"
            EnableViewState = False
            Response.Write(sw.ToString)
            Response.Write("<tr></tr>")
            Response.Write("<tr>")
            Response.Write("<td colspan='1'style='text-align: right; color:Purple;' >Printed User :</td>")
            Response.Write("<td colspan='2' style='text-align: Left; color:Purple;'>" & Session("UserName") & " </td>")
            Response.Write("<td colspan='1' style='text-align: right; color:Purple;'>Date Time :</td>")
            Response.Write("<td colspan='2' style='text-align: Left; color:Purple;'>" & Format(DateTime.Now, "MMM d yyyy dddd HH:mm:ss") & "</td>")
            Response.Write("</tr>")
            Current.ApplicationInstance.CompleteRequest()
            Response.End()
        Catch ex As Exception
            objGenFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & Current.Request.RawUrl, ex, "", "")
            If TypeOf ex Is System.Threading.ThreadAbortException Then Throw
        End Try
    End Sub

    Protected Sub btnPrint1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint1.Click
        Dim objnew As New GenFunction
        GetData()
        ' The print itself is done on the client: the script clicks imgbtn_print in the browser
        ' after this postback.
        Dim myScript As String = " $('#imgbtn_print').click();"
        objnew.RunScript(Me, myScript, False)
    End Sub

    Public Function GetData() As DataTable
        Try
            ' The last search's table, kept in ViewState by LoadItems. Returns the same table
            ' whether or not it has rows; the warning is only shown to the user.
            If ViewState("DtList") IsNot Nothing Then _DtList = ViewState("DtList")
            If _DtList.Rows.Count > 0 Then
                Return _DtList
            Else
                objGenFun.RunScript(Me, "ShowError('Warning','No data found ');", True)
                Return _DtList
            End If
        Catch ex As Exception
            objGenFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & Current.Request.RawUrl, ex, "", "")
            ' No Return runs on this path, so the function returns Nothing after logging the
            ' error.
            _dt = Nothing
        End Try
    End Function

    Protected Sub btnhidCancel_ServerClick(sender As Object, e As System.EventArgs) Handles btnhidCancel.ServerClick
        RptrStoreRequestTable.DataSource = Nothing
        RptrStoreRequestTable.DataBind()
        ' Clearing the stored table means a later GetData gets only the empty field table and
        ' shows the "No data found" warning.
        ViewState("DtList") = Nothing
        ddlOutlet.SelectedIndex = 0
        imgbtn_excel.Visible = False
        btnWord.Visible = False
        imgbtn_print.Visible = False
        selStockType.SelectedIndex = 0
        ddlOutlet.Focus()
    End Sub

End Class
