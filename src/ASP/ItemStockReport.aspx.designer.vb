Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class indent_itemstockreport_aspx
        Inherits Global.Indent_ItemStockReport

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Indent/ItemStockReport.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/Indent/ItemStockReport.aspx"
                dependencies(1) = "~/Indent/ItemStockReport.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTitle
            Dim title As New System.Web.UI.HtmlControls.HtmlTitle()
            Return title
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "shortcut icon")
            link.Href = "../Img/favicon.ico"
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "../css/EMRStyle.css"
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "../CSS/EMRPatientRecord.css"
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "../css/NSStyle.css"
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "../CSS/jquery-DT-pagination.css"
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "../jqueryui/css/listbox.css"
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlHead
            Dim headControl As New System.Web.UI.HtmlControls.HtmlHead("head")
            Dim title As System.Web.UI.HtmlControls.HtmlTitle = Me.__BuildControl__control3()
            Dim favicon, emrStyle, patientRecord, nsStyle, jqueryUi, pagination, listbox As System.Web.UI.HtmlControls.HtmlLink
            Dim parser As System.Web.UI.IParserAccessor = headControl
            parser.AddParsedSubObject(title)
            favicon = Me.__BuildControl__control4()
            parser.AddParsedSubObject(favicon)
            emrStyle = Me.__BuildControl__control5()
            parser.AddParsedSubObject(emrStyle)
            patientRecord = Me.__BuildControl__control6()
            parser.AddParsedSubObject(patientRecord)
            nsStyle = Me.__BuildControl__control7()
            parser.AddParsedSubObject(nsStyle)
            jqueryUi = Me.__BuildControl__control8()
            parser.AddParsedSubObject(jqueryUi)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 611, True))
            pagination = Me.__BuildControl__control9()
            parser.AddParsedSubObject(pagination)
            listbox = Me.__BuildControl__control10()
            parser.AddParsedSubObject(listbox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(611, 16942, True))
            Return headControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlScriptManager1() As System.Web.UI.ScriptManager
            Dim manager As New System.Web.UI.ScriptManager()
            Me.ScriptManager1 = manager
            manager.ID = "ScriptManager1"
            Return manager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As System.Web.UI.Control)
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            <div class=""divLoadStatus"" style=""top: 4px"">" & vbCrLf & "                                Working...Please Wait..." & vbCrLf & "                            </div>" & vbCrLf & "                        "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlupdateProgress1() As System.Web.UI.UpdateProgress
            Dim progress As New System.Web.UI.UpdateProgress()
            Me.updateProgress1 = progress
            progress.TemplateControl = Me
            progress.ProgressTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control12))
            progress.ID = "updateProgress1"
            Return progress
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSpan1() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim span As New System.Web.UI.HtmlControls.HtmlGenericControl("span")
            Me.Span1 = span
            span.TemplateControl = Me
            span.ID = "Span1"
            CType(span, System.Web.UI.IAttributeAccessor).SetAttribute("class", "UserName")
            CType(span, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: default; margin-left: 1%; padding-right: 1%;")
            Dim parser As System.Web.UI.IParserAccessor = span
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Outlet "))
            Return span
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlddlOutlet() As System.Web.UI.WebControls.DropDownList
            Dim dropDown As New System.Web.UI.WebControls.DropDownList()
            Me.ddlOutlet = dropDown
            dropDown.TemplateControl = Me
            dropDown.ApplyStyleSheetSkin(Me)
            dropDown.ID = "ddlOutlet"
            dropDown.TabIndex = 1
            CType(dropDown, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "max-width: 189px;")
            Return dropDown
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidoucode() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hidoucode = hidden
            hidden.TemplateControl = Me
            CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidoucode"
            hidden.Value = ""
            Return hidden
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSpan2() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim span As New System.Web.UI.HtmlControls.HtmlGenericControl("span")
            Me.Span2 = span
            span.TemplateControl = Me
            span.ID = "Span2"
            CType(span, System.Web.UI.IAttributeAccessor).SetAttribute("class", "UserName")
            CType(span, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: default; margin-left: 1%; padding-right: 1%;")
            Dim parser As System.Web.UI.IParserAccessor = span
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Category "))
            Return span
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControltxtCategory() As System.Web.UI.HtmlControls.HtmlInputText
            Dim input As New System.Web.UI.HtmlControls.HtmlInputText()
            Me.txtCategory = input
            input.TemplateControl = Me
            CType(input, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            input.ID = "txtCategory"
            input.Name = "txtFDate"
            CType(input, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 1%;")
            CType(input, System.Web.UI.IAttributeAccessor).SetAttribute("tabindex", "2")
            CType(input, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsDictList")
            Return input
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnCategory() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hdnCategory = hidden
            hidden.TemplateControl = Me
            CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnCategory"
            Return hidden
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControltxtItemAlias() As System.Web.UI.HtmlControls.HtmlInputText
            Dim input As New System.Web.UI.HtmlControls.HtmlInputText()
            Me.txtItemAlias = input
            input.TemplateControl = Me
            CType(input, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            input.ID = "txtItemAlias"
            input.Name = "txtItemAlias"
            CType(input, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 1%; padding-right: 2%;")
            CType(input, System.Web.UI.IAttributeAccessor).SetAttribute("tabindex", "3")
            CType(input, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsDictList")
            Return input
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSpan6() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim span As New System.Web.UI.HtmlControls.HtmlGenericControl("span")
            Me.Span6 = span
            span.TemplateControl = Me
            span.ID = "Span6"
            CType(span, System.Web.UI.IAttributeAccessor).SetAttribute("class", "UserName")
            CType(span, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: default; margin-left: 1%; padding-right: 1%;")
            Dim parser As System.Web.UI.IParserAccessor = span
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Item "))
            Return span
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControltxtItem() As System.Web.UI.HtmlControls.HtmlInputText
            Dim input As New System.Web.UI.HtmlControls.HtmlInputText()
            Me.txtItem = input
            input.TemplateControl = Me
            CType(input, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            input.ID = "txtItem"
            input.Name = "txtFDate"
            CType(input, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 1%;")
            CType(input, System.Web.UI.IAttributeAccessor).SetAttribute("tabindex", "4")
            CType(input, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsDictList")
            Return input
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnItemCode() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hdnItemCode = hidden
            hidden.TemplateControl = Me
            CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnItemCode"
            Return hidden
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As System.Web.UI.WebControls.ListItem
            Dim item As New System.Web.UI.WebControls.ListItem()
            item.Value = "S"
            item.Text = "Stock"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As System.Web.UI.WebControls.ListItem
            Dim item As New System.Web.UI.WebControls.ListItem()
            item.Value = "Z"
            item.Text = "Nil Stock"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As System.Web.UI.WebControls.ListItem
            Dim item As New System.Web.UI.WebControls.ListItem()
            item.Value = "A"
            item.Text = "All"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlselStockType() As System.Web.UI.HtmlControls.HtmlSelect
            Dim selectControl As New System.Web.UI.HtmlControls.HtmlSelect()
            Me.selStockType = selectControl
            selectControl.TemplateControl = Me
            selectControl.ID = "selStockType"
            CType(selectControl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:80px;")
            Dim stockItem As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control13()
            Dim nilStockItem, allItem As System.Web.UI.WebControls.ListItem
            Dim parser As System.Web.UI.IParserAccessor = selectControl
            parser.AddParsedSubObject(stockItem)
            nilStockItem = Me.__BuildControl__control14()
            parser.AddParsedSubObject(nilStockItem)
            allItem = Me.__BuildControl__control15()
            parser.AddParsedSubObject(allItem)
            Return selectControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlimgsearch() As System.Web.UI.WebControls.Button
            Dim button As New System.Web.UI.WebControls.Button()
            Me.imgsearch = button
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "imgsearch"
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "")
            button.CssClass = "NewButton"
            button.Text = "Search"
            button.TabIndex = 6
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As System.Web.UI.Control)
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17553, 1312, True))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As System.Web.UI.DataBoundLiteralControl
            Dim literal As New System.Web.UI.DataBoundLiteralControl(2, 1)
            literal.SetStaticString(0, vbCrLf & "                                      ")
            literal.SetStaticString(1, vbCrLf & "                                    ")
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control19
            Return literal
        End Function

        Public Sub __DataBind__control19(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.SetDataBoundString(0, System.Convert.ToString(StrConv(CStr(Container.DataItem("Sl")), VbStrConv.ProperCase), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            cell.TemplateControl = Me
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align: left; width: 5%;")
            cell.ID = "tdhidSlno"
            Dim literal As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control19()
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(literal)
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As System.Web.UI.DataBoundLiteralControl
            Dim literal As New System.Web.UI.DataBoundLiteralControl(2, 1)
            literal.SetStaticString(0, vbCrLf & "                                        ")
            literal.SetStaticString(1, vbCrLf & "                                    ")
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control21
            Return literal
        End Function

        Public Sub __DataBind__control21(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("Category"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            cell.TemplateControl = Me
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align: left; width: 15%")
            cell.ID = "tdhidSlno1"
            Dim literal As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control21()
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(literal)
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As System.Web.UI.DataBoundLiteralControl
            Dim literal As New System.Web.UI.DataBoundLiteralControl(2, 1)
            literal.SetStaticString(0, vbCrLf & "                                        ")
            literal.SetStaticString(1, vbCrLf & "                                    ")
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control23
            Return literal
        End Function

        Public Sub __DataBind__control23(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("Alias"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            cell.TemplateControl = Me
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align: left; width: 15%")
            cell.ID = "tdhidSlno3"
            Dim literal As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control23()
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(literal)
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As System.Web.UI.DataBoundLiteralControl
            Dim literal As New System.Web.UI.DataBoundLiteralControl(2, 1)
            literal.SetStaticString(0, vbCrLf & "                                        ")
            literal.SetStaticString(1, vbCrLf & "                                    ")
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control25
            Return literal
        End Function

        Public Sub __DataBind__control25(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("Item"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            cell.TemplateControl = Me
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align: left; width: 35%")
            cell.ID = "tdhidSlno2"
            Dim literal As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control25()
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(literal)
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As System.Web.UI.DataBoundLiteralControl
            Dim literal As New System.Web.UI.DataBoundLiteralControl(2, 1)
            literal.SetStaticString(0, vbCrLf & "                                        ")
            literal.SetStaticString(1, vbCrLf & "                                    ")
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control27
            Return literal
        End Function

        Public Sub __DataBind__control27(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("Qty"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            cell.TemplateControl = Me
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align: right; width: 15%; padding-right: 10px;")
            cell.ID = "tdhidSlno4"
            Dim literal As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control27()
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(literal)
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As System.Web.UI.DataBoundLiteralControl
            Dim literal As New System.Web.UI.DataBoundLiteralControl(2, 1)
            literal.SetStaticString(0, vbCrLf & "                                        ")
            literal.SetStaticString(1, vbCrLf & "                                    ")
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control29
            Return literal
        End Function

        Public Sub __DataBind__control29(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("Loose"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            cell.TemplateControl = Me
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align: right; width: 15%;")
            cell.ID = "tdhidSlno5"
            Dim literal As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control29()
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(literal)
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control17(ByVal __ctrl As System.Web.UI.Control)
            Dim slnoCell, categoryCell, aliasCell, itemCell, qtyCell, looseCell As System.Web.UI.HtmlControls.HtmlTableCell
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                <tr>" & vbCrLf & "                                    "))
            slnoCell = Me.__BuildControl__control18()
            parser.AddParsedSubObject(slnoCell)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            categoryCell = Me.__BuildControl__control20()
            parser.AddParsedSubObject(categoryCell)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            aliasCell = Me.__BuildControl__control22()
            parser.AddParsedSubObject(aliasCell)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            itemCell = Me.__BuildControl__control24()
            parser.AddParsedSubObject(itemCell)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            qtyCell = Me.__BuildControl__control26()
            parser.AddParsedSubObject(qtyCell)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            looseCell = Me.__BuildControl__control28()
            parser.AddParsedSubObject(looseCell)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </tr>" & vbCrLf & "                            "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control30(ByVal __ctrl As System.Web.UI.Control)
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </tbody>" & vbCrLf & "                                </table>" & vbCrLf & "                                </div>" & vbCrLf & "                            "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRptrStoreRequestTable() As System.Web.UI.WebControls.Repeater
            Dim repeater As New System.Web.UI.WebControls.Repeater()
            Me.RptrStoreRequestTable = repeater
            repeater.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control16))
            repeater.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control17))
            repeater.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control30))
            repeater.ID = "RptrStoreRequestTable"
            repeater.Visible = True
            Return repeater
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControldiv_Table() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim div As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.div_Table = div
            div.TemplateControl = Me
            div.ID = "div_Table"
            CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; box-sizing: border-box; height: 445px; overflow-y: auto; margin-top: 3px;")
            CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("class", "LGBorder ")
            Dim repeater As System.Web.UI.WebControls.Repeater
            Dim parser As System.Web.UI.IParserAccessor = div
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
            repeater = Me.__BuildControlRptrStoreRequestTable()
            parser.AddParsedSubObject(repeater)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            Return div
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlbtnPrint1() As System.Web.UI.WebControls.Button
            Dim button As New System.Web.UI.WebControls.Button()
            Me.btnPrint1 = button
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "btnPrint1"
            button.Text = "Print"
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 30px; width: 100px; display: none;")
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlviewList() As System.Web.UI.HtmlControls.HtmlInputButton
            Dim button As New System.Web.UI.HtmlControls.HtmlInputButton()
            Me.viewList = button
            button.TemplateControl = Me
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
            button.ID = "viewList"
            button.Value = "View Previous"
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 30px; width: 100px; display: none;")
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "ChagePageView()")
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlimgbtn_excel() As System.Web.UI.WebControls.Button
            Dim button As New System.Web.UI.WebControls.Button()
            Me.imgbtn_excel = button
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "imgbtn_excel"
            button.Text = "Excel"
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 30px; width: 100px;")
            button.Visible = False
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlbtnWord() As System.Web.UI.WebControls.Button
            Dim button As New System.Web.UI.WebControls.Button()
            Me.btnWord = button
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "btnWord"
            button.Text = "Word"
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 30px; width: 100px;")
            button.Visible = False
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlimgbtn_print() As System.Web.UI.WebControls.Button
            Dim button As New System.Web.UI.WebControls.Button()
            Me.imgbtn_print = button
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "imgbtn_print"
            button.Text = "Print[Alt+P]"
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 30px; width: 100px;")
            button.AccessKey = "P"
            button.Visible = False
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlbtnhidCancel() As System.Web.UI.HtmlControls.HtmlInputButton
            Dim button As New System.Web.UI.HtmlControls.HtmlInputButton()
            Me.btnhidCancel = button
            button.TemplateControl = Me
            button.Name = "CloseButton"
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
            button.ID = "btnhidCancel"
            button.Value = "Close"
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 30px; width: 100px; display: none;")
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMsgButton() As System.Web.UI.WebControls.Button
            Dim button As New System.Web.UI.WebControls.Button()
            Me.MsgButton = button
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "MsgButton"
            button.Text = ""
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 30px; width: 100px; display: none")
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidden_button() As System.Web.UI.WebControls.Button
            Dim button As New System.Web.UI.WebControls.Button()
            Me.hidden_button = button
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "hidden_button"
            button.Text = ""
            button.ClientIDMode = System.Web.UI.ClientIDMode.Static
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "display: none")
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlbtnFill() As System.Web.UI.WebControls.Button
            Dim button As New System.Web.UI.WebControls.Button()
            Me.btnFill = button
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "btnFill"
            button.Text = ""
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 30px; width: 100px; top: 0px; left: 0px; display: none")
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnSerial() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hdnSerial = hidden
            hidden.TemplateControl = Me
            CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnSerial"
            hidden.Value = ""
            Return hidden
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdntype() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hdntype = hidden
            hidden.TemplateControl = Me
            CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdntype"
            hidden.Value = ""
            Return hidden
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdn_value() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hdn_value = hidden
            hidden.TemplateControl = Me
            CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdn_value"
            hidden.Value = ""
            Return hidden
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnusCode() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hdnusCode = hidden
            hidden.TemplateControl = Me
            CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnusCode"
            hidden.Value = ""
            Return hidden
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnMode() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hdnMode = hidden
            hidden.TemplateControl = Me
            CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnMode"
            hidden.Value = ""
            Return hidden
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control11(ByVal __ctrl As System.Web.UI.Control)
            Dim ctlProgress As System.Web.UI.UpdateProgress
            Dim ctlItem As System.Web.UI.HtmlControls.HtmlInputText
            Dim ctlItemCode As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctlStockType As System.Web.UI.HtmlControls.HtmlSelect
            Dim ctlSearch As System.Web.UI.WebControls.Button
            Dim ctlTableDiv As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctlPrint As System.Web.UI.WebControls.Button
            Dim ctlViewList As System.Web.UI.HtmlControls.HtmlInputButton
            Dim ctlExcel, ctlWord, ctlPrintButton As System.Web.UI.WebControls.Button
            Dim ctlSpan1 As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctlCancel As System.Web.UI.HtmlControls.HtmlInputButton
            Dim ctlMessage, ctlHidden, ctlFill As System.Web.UI.WebControls.Button
            Dim ctlSerial, ctlType, ctlValue, ctlUserCode, ctlMode As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctlOutlet As System.Web.UI.WebControls.DropDownList
            Dim ctlOutletCode As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctlSpan2 As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctlCategory As System.Web.UI.HtmlControls.HtmlInputText
            Dim ctlCategoryCode As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctlItemAlias As System.Web.UI.HtmlControls.HtmlInputText
            Dim ctlSpan6 As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                <div id=""SummaryDiv"" class=""LGBorder"" style=""width: 100%; box-sizing: border-box; padding: 3px; overflow: auto; height: auto; margin-top: 35px;"">" & vbCrLf & "                    "))
            ctlProgress = Me.__BuildControlupdateProgress1()
            parser.AddParsedSubObject(ctlProgress)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18865, 693, True))
            ctlSpan1 = Me.__BuildControlSpan1()
            parser.AddParsedSubObject(ctlSpan1)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    &nbsp;&nbsp;" & vbCrLf & "                            "))
            ctlOutlet = Me.__BuildControlddlOutlet()
            parser.AddParsedSubObject(ctlOutlet)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            ctlOutletCode = Me.__BuildControlhidoucode()
            parser.AddParsedSubObject(ctlOutletCode)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & vbCrLf & "                                <td style=""width: 8%"">" & vbCrLf & "                                    "))
            ctlSpan2 = Me.__BuildControlSpan2()
            parser.AddParsedSubObject(ctlSpan2)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            ctlCategory = Me.__BuildControltxtCategory()
            parser.AddParsedSubObject(ctlCategory)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            ctlCategoryCode = Me.__BuildControlhdnCategory()
            parser.AddParsedSubObject(ctlCategoryCode)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19558, 284, True))
            ctlItemAlias = Me.__BuildControltxtItemAlias()
            parser.AddParsedSubObject(ctlItemAlias)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 5%"">" & vbCrLf & "                                    "))
            ctlSpan6 = Me.__BuildControlSpan6()
            parser.AddParsedSubObject(ctlSpan6)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            ctlItem = Me.__BuildControltxtItem()
            parser.AddParsedSubObject(ctlItem)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            ctlItemCode = Me.__BuildControlhdnItemCode()
            parser.AddParsedSubObject(ctlItemCode)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 2%"">" & vbCrLf & "                                    "))
            ctlStockType = Me.__BuildControlselStockType()
            parser.AddParsedSubObject(ctlStockType)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 1%"">" & vbCrLf & "                                    "))
            ctlSearch = Me.__BuildControlimgsearch()
            parser.AddParsedSubObject(ctlSearch)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19842, 787, True))
            ctlTableDiv = Me.__BuildControldiv_Table()
            parser.AddParsedSubObject(ctlTableDiv)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20629, 285, True))
            ctlPrint = Me.__BuildControlbtnPrint1()
            parser.AddParsedSubObject(ctlPrint)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            ctlViewList = Me.__BuildControlviewList()
            parser.AddParsedSubObject(ctlViewList)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            ctlExcel = Me.__BuildControlimgbtn_excel()
            parser.AddParsedSubObject(ctlExcel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            ctlWord = Me.__BuildControlbtnWord()
            parser.AddParsedSubObject(ctlWord)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            ctlPrintButton = Me.__BuildControlimgbtn_print()
            parser.AddParsedSubObject(ctlPrintButton)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20914, 368, True))
            ctlCancel = Me.__BuildControlbtnhidCancel()
            parser.AddParsedSubObject(ctlCancel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            ctlMessage = Me.__BuildControlMsgButton()
            parser.AddParsedSubObject(ctlMessage)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            ctlHidden = Me.__BuildControlhidden_button()
            parser.AddParsedSubObject(ctlHidden)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            ctlFill = Me.__BuildControlbtnFill()
            parser.AddParsedSubObject(ctlFill)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            ctlSerial = Me.__BuildControlhdnSerial()
            parser.AddParsedSubObject(ctlSerial)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            ctlType = Me.__BuildControlhdntype()
            parser.AddParsedSubObject(ctlType)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            ctlValue = Me.__BuildControlhdn_value()
            parser.AddParsedSubObject(ctlValue)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            ctlUserCode = Me.__BuildControlhdnusCode()
            parser.AddParsedSubObject(ctlUserCode)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            ctlMode = Me.__BuildControlhdnMode()
            parser.AddParsedSubObject(ctlMode)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </div>" & vbCrLf & "            "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As System.Web.UI.PostBackTrigger
            Dim trigger As New System.Web.UI.PostBackTrigger()
            trigger.ControlID = "hidden_button"
            Return trigger
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As System.Web.UI.PostBackTrigger
            Dim trigger As New System.Web.UI.PostBackTrigger()
            trigger.ControlID = "btnWord"
            Return trigger
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control31(ByVal __ctrl As System.Web.UI.UpdatePanelTriggerCollection)
            Dim hiddenTrigger As System.Web.UI.PostBackTrigger = Me.__BuildControl__control32()
            __ctrl.Add(hiddenTrigger)
            Dim wordTrigger As System.Web.UI.PostBackTrigger = Me.__BuildControl__control33()
            __ctrl.Add(wordTrigger)
            Dim excelTrigger As New System.Web.UI.PostBackTrigger()
            excelTrigger.ControlID = "imgbtn_excel"
            __ctrl.Add(excelTrigger)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUpdatePanel2() As System.Web.UI.UpdatePanel
            Dim panel As New System.Web.UI.UpdatePanel()
            Me.UpdatePanel2 = panel
            panel.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control11))
            panel.ID = "UpdatePanel2"
            Me.__BuildControl__control31(panel.Triggers)
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
            Dim form As New System.Web.UI.HtmlControls.HtmlForm()
            Me.form1 = form
            form.ID = "form1"
            Dim manager As System.Web.UI.ScriptManager
            Dim panel As System.Web.UI.UpdatePanel
            Dim parser As System.Web.UI.IParserAccessor = form
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            manager = Me.__BuildControlScriptManager1()
            parser.AddParsedSubObject(manager)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            panel = Me.__BuildControlUpdatePanel2()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            Return form
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As indent_itemstockreport_aspx)
            __ctrl.EnableEventValidation = False
            Me.InitializeCulture()
            Dim headControl As System.Web.UI.HtmlControls.HtmlHead
            Dim form As System.Web.UI.HtmlControls.HtmlForm
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            headControl = Me.__BuildControl__control2()
            parser.AddParsedSubObject(headControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            form = Me.__BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -532255138
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
