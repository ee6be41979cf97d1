Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    Public Class admin_passwords_bulkpasswordresets_aspx
        Inherits Global.admin_passwords_bulkpasswordresets

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/admin/passwords/bulkpasswordresets.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies As String() = New String(1) {}
                dependencies(0) = "~/admin/passwords/bulkpasswordresets.aspx"
                dependencies(1) = "~/admin/passwords/bulkpasswordresets.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "~/App_Themes/stylesheet-8000.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "~/App_Themes/Menu.Metro.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlTitle
            Dim __ctrl As HtmlTitle = New HtmlTitle()
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim __ctrl As Literal = New Literal()
            Me.litHead = __ctrl
            __ctrl.ID = "litHead"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Telerik.Web.UI.RadCodeBlock
            Dim __ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control5))
            Return __ctrl
        End Function

        Private Sub __Render__control5(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.WriteUTF8ResourceString(__w, 0, 361, True)
            __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
            Me.WriteUTF8ResourceString(__w, 361, 478, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim __ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock1 = __ctrl
            __ctrl.ID = "RadCodeBlock1"
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Return __ctrl
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.WriteUTF8ResourceString(__w, 839, 2325, True)
            __w.Write(Me.SelectedRecordCount.ClientID)
            Me.WriteUTF8ResourceString(__w, 3164, 689, True)
            __w.Write(Me.SelectedRecordCount.ClientID)
            Me.WriteUTF8ResourceString(__w, 3853, 1869, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim __ctrl As HtmlHead = New HtmlHead("head")
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim __ctrl1 As HtmlLink = Me.__BuildControl__control2()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As HtmlLink = Me.__BuildControl__control3()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "    <script type=""text/javascript"" src=""/App_JScript/cs_library-8136.min.js""></script>" & vbCrLf & "    "))
            Dim __ctrl3 As HtmlTitle = Me.__BuildControl__control4()
            __parser.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As Literal = Me.__BuildControllitHead()
            __parser.AddParsedSubObject(__ctrl4)
            Dim __ctrl5 As Telerik.Web.UI.RadCodeBlock = Me.__BuildControl__control5()
            __parser.AddParsedSubObject(__ctrl5)
            Dim __ctrl6 As Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock1()
            __parser.AddParsedSubObject(__ctrl6)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim __ctrl As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = __ctrl
            __ctrl.ID = "RadScriptManager1"
            __ctrl.AsyncPostBackTimeout = 3600
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control8(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control9()
            __ctrl.Add(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "RadGrid1"
            Me.__BuildControl__control8(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control7()
            __ctrl.Add(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "MainPanel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control13()
            __ctrl.Add(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "SearchButton"
            Me.__BuildControl__control12(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control11()
            __ctrl.Add(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim __ctrl As Telerik.Web.UI.RadAjaxManager = New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadAjaxManager1"
            CType(__ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            Me.__BuildControl__control6(__ctrl.AjaxSettings)
            Me.__BuildControl__control10(__ctrl.AjaxSettings)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim __ctrl As Image = New Image()
            Me.Image2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image2"
            __ctrl.ImageUrl = "~/images/black-sync-16.png"
            __ctrl.ImageAlign = ImageAlign.Baseline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                                                     ")
            __ctrl.SetStaticString(1, vbCrLf & "                                                                 ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control15
            Return __ctrl
        End Function

        Public Sub __DataBind__control15(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.AutoCompleteBox.DropDownItem = CType(target.BindingContainer, Telerik.Web.UI.AutoCompleteBox.DropDownItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "DisplayName")), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control14(ByVal __ctrl As Control)
            Dim __ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control15()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlUserAccounts() As Telerik.Web.UI.RadAutoCompleteBox
            Dim __ctrl As Telerik.Web.UI.RadAutoCompleteBox = New Telerik.Web.UI.RadAutoCompleteBox()
            Me.UserAccounts = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.DropDownItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control14))
            __ctrl.ID = "UserAccounts"
            __ctrl.Width = New Unit(323, UnitType.Pixel)
            __ctrl.DropDownWidth = New Unit(323, UnitType.Pixel)
            __ctrl.DropDownHeight = New Unit(400, UnitType.Pixel)
            __ctrl.Skin = "Metro"
            __ctrl.MaxResultCount = 50
            __ctrl.ShowLoadingIcon = True
            CType(__ctrl, IAttributeAccessor).SetAttribute("DropDownSettings-CssClass", "SearchWordWrap")
            __ctrl.DataTextField = "DisplayName"
            __ctrl.DataValueField = "UserID"
            __ctrl.AllowCustomEntry = False
            __ctrl.InputType = Telerik.Web.UI.RadAutoCompleteInputType.Token
            __ctrl.TextSettings.SelectionMode = Telerik.Web.UI.RadAutoCompleteSelectionMode.Single
            __ctrl.OnClientLoad = "onLoad"
            __ctrl.AutoPostBack = True
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSites() As Telerik.Web.UI.RadComboBox
            Dim __ctrl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
            Me.Sites = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Sites"
            __ctrl.Skin = "Metro"
            __ctrl.Width = New Unit(225, UnitType.Pixel)
            __ctrl.MaxHeight = New Unit(300, UnitType.Pixel)
            __ctrl.DropDownWidth = New Unit(334, UnitType.Pixel)
            __ctrl.NoWrap = True
            __ctrl.AutoPostBack = True
            __ctrl.CausesValidation = False
            __ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
            __ctrl.AllowCustomText = False
            __ctrl.MarkFirstMatch = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSearchButton() As LinkButton
            Dim __ctrl As LinkButton = New LinkButton()
            Me.SearchButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SearchButton"
            __ctrl.CssClass = "stLink2"
            __ctrl.OnClientClick = "SearchClicked();"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl("Search"))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "True"
            __ctrl.Selected = True
            __ctrl.Text = "Recommended resets based on historical user activity"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "False"
            __ctrl.Text = "All passwords the user has access to"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As ListItemCollection)
            Dim __ctrl1 As ListItem = Me.__BuildControl__control17()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As ListItem = Me.__BuildControl__control18()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlUserOptions() As RadioButtonList
            Dim __ctrl As RadioButtonList = New RadioButtonList()
            Me.UserOptions = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "UserOptions"
            __ctrl.RepeatDirection = RepeatDirection.Horizontal
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: -5px;")
            Me.__BuildControl__control16(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSearchLoadingImage() As Image
            Dim __ctrl As Image = New Image()
            Me.SearchLoadingImage = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SearchLoadingImage"
            __ctrl.ImageUrl = "~/images/progress.gif"
            __ctrl.ImageAlign = ImageAlign.Baseline
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none; padding-top: 5px; padding-left: 5px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control19(ByVal __ctrl As Telerik.Web.UI.RadDateInput)
            __ctrl.ID = "DateInput1"
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadDatePicker1() As Telerik.Web.UI.RadDateTimePicker
            Dim __ctrl As Telerik.Web.UI.RadDateTimePicker = New Telerik.Web.UI.RadDateTimePicker()
            Me.RadDatePicker1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadDatePicker1"
            __ctrl.Width = New Unit(200, UnitType.Pixel)
            __ctrl.Skin = "Metro"
            Me.__BuildControl__control19(__ctrl.DateInput)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlNowButton() As LinkButton
            Dim __ctrl As LinkButton = New LinkButton()
            Me.NowButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "NowButton"
            __ctrl.CssClass = "stLink2"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl("Now"))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSelectedRecordCount() As Label
            Dim __ctrl As Label = New Label()
            Me.SelectedRecordCount = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SelectedRecordCount"
            __ctrl.Text = "Selected Records: 0"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlAddSelectedRecordsButton() As LinkButton
            Dim __ctrl As LinkButton = New LinkButton()
            Me.AddSelectedRecordsButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AddSelectedRecordsButton"
            __ctrl.CssClass = "stLink2"
            __ctrl.OnClientClick = "return confirmSelectedRecords();"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl("Add Selected Records to Queue"))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTotalRecordsLabel() As Label
            Dim __ctrl As Label = New Label()
            Me.TotalRecordsLabel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "TotalRecordsLabel"
            __ctrl.Text = "Total Records: 0"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlAddAllRecordsButton() As LinkButton
            Dim __ctrl As LinkButton = New LinkButton()
            Me.AddAllRecordsButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AddAllRecordsButton"
            __ctrl.CssClass = "stLink2"
            __ctrl.OnClientClick = "return confirmAllRecords();"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl("Add All Records to Queue"))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSearchLoadingImage2() As Image
            Dim __ctrl As Image = New Image()
            Me.SearchLoadingImage2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SearchLoadingImage2"
            __ctrl.ImageUrl = "~/images/progress.gif"
            __ctrl.ImageAlign = ImageAlign.Baseline
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none; padding-top: 5px; padding-left: 5px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage3() As Image
            Dim __ctrl As Image = New Image()
            Me.Image3 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image3"
            __ctrl.ImageUrl = "~/images/black-search-16.png"
            __ctrl.ImageAlign = ImageAlign.Baseline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As Telerik.Web.UI.GridClientSelectColumn
            Dim __ctrl As Telerik.Web.UI.GridClientSelectColumn = New Telerik.Web.UI.GridClientSelectColumn()
            __ctrl.UniqueName = "ClientSelectColumn"
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            __ctrl.HeaderStyle.Width = New Unit(30, UnitType.Pixel)
            __ctrl.ItemStyle.Width = New Unit(30, UnitType.Pixel)
            __ctrl.Display = True
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                            ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control25
            Return __ctrl
        End Function

        Public Sub __DataBind__control25(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(Me.Eval("PasswordID"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control24(ByVal __ctrl As Control)
            Dim __ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control25()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control26(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control24), Nothing)
            __ctrl.DataField = "PasswordID"
            __ctrl.UniqueName = "PasswordID"
            __ctrl.SortExpression = "PasswordID"
            __ctrl.HeaderText = "PasswordID"
            __ctrl.DataType = GetType(Integer)
            __ctrl.HeaderStyle.Width = New Unit(50, UnitType.Pixel)
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            __ctrl.Visible = True
            Me.__BuildControl__control26(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control29
            Return __ctrl
        End Function

        Public Sub __DataBind__control29(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control28(ByVal __ctrl As Control)
            Dim __ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control29()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control28), Nothing)
            __ctrl.DataField = "Title"
            __ctrl.UniqueName = "Title"
            __ctrl.SortExpression = "Title"
            __ctrl.HeaderText = "Title"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As Image
            Dim __ctrl As Image = New Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "DomainHostImage"
            __ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
            __ctrl.Width = New Unit(14, UnitType.Pixel)
            __ctrl.Height = New Unit(14, UnitType.Pixel)
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: top;")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control32
            Return __ctrl
        End Function

        Public Sub __DataBinding__control32(ByVal sender As Object, ByVal e As EventArgs)
            Dim dataBindingExpressionBuilderTarget As Image = CType(sender, Image)
            Dim Container As Telerik.Web.UI.GridItem = CType(dataBindingExpressionBuilderTarget.BindingContainer, Telerik.Web.UI.GridItem)
            dataBindingExpressionBuilderTarget.ImageUrl = Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "ADDomainID").ToString()) = "", "~/images/black-hosts-16.png", "~/images/black-active-directory-16.png"), CultureInfo.CurrentCulture)
            dataBindingExpressionBuilderTarget.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "DomainOrHost").ToString()) = "", "false", "true"))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                                ")
            __ctrl.SetStaticString(1, vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control33
            Return __ctrl
        End Function

        Public Sub __DataBind__control33(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "DomainOrHost").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("DomainOrHost").ToString())), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control31(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            Dim __ctrl1 As Image = Me.__BuildControl__control32()
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As DataBoundLiteralControl = Me.__BuildControl__control33()
            __parser.AddParsedSubObject(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control31), Nothing)
            __ctrl.UniqueName = "DomainOrHost"
            __ctrl.DataField = "DomainOrHost"
            __ctrl.SortExpression = "DomainOrHost"
            __ctrl.HeaderText = "Domain or Host"
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
            __ctrl.AllowFiltering = True
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                            <div style=""margin-right: 16px; float: left;"">" & vbCrLf & "                                                ")
            __ctrl.SetStaticString(1, vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control36
            Return __ctrl
        End Function

        Public Sub __DataBind__control36(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "UserName").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control35(ByVal __ctrl As Control)
            Dim __ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control36()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control35), Nothing)
            __ctrl.UniqueName = "UserName"
            __ctrl.DataField = "UserName"
            __ctrl.SortExpression = "UserName"
            __ctrl.HeaderText = "User Name"
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control39() As Image
            Dim __ctrl As Image = New Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AccountTypeImage"
            __ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control39
            Return __ctrl
        End Function

        Public Sub __DataBinding__control39(ByVal sender As Object, ByVal e As EventArgs)
            Dim dataBindingExpressionBuilderTarget As Image = CType(sender, Image)
            Dim Container As Telerik.Web.UI.GridItem = CType(dataBindingExpressionBuilderTarget.BindingContainer, Telerik.Web.UI.GridItem)
            dataBindingExpressionBuilderTarget.ImageUrl = Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "ImageFileName").ToString()) = "", "~/images/spacer.gif", "~/images/LookupImages/" & HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "ImageFileName").ToString())), CultureInfo.CurrentCulture)
            CType(dataBindingExpressionBuilderTarget, IAttributeAccessor).SetAttribute("title", Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "AccountType").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(1, " " & vbCrLf & "                                            ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control40
            Return __ctrl
        End Function

        Public Sub __DataBind__control40(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "AccountType").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "AccountType").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("AccountType"))), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control38(ByVal __ctrl As Control)
            Dim __ctrl1 As Image = Me.__BuildControl__control39()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As DataBoundLiteralControl = Me.__BuildControl__control40()
            __parser.AddParsedSubObject(__ctrl2)
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control38))
        End Sub

        Private Sub __Render__control38(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & "                                            ")
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf & "                                            ")
            If Session("ShowAccountTypeLabel") = True Then
                parameterContainer.Controls(1).RenderControl(__w)
            End If
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control38), Nothing)
            __ctrl.DataField = "AccountType"
            __ctrl.UniqueName = "AccountType"
            __ctrl.SortExpression = "AccountType"
            __ctrl.HeaderText = "Account Type"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                            ")
            __ctrl.SetStaticString(1, "                                            " & vbCrLf & "                                        ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control43
            Return __ctrl
        End Function

        Public Sub __DataBind__control43(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "Description").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "Description").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("Description"))), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control42(ByVal __ctrl As Control)
            Dim __ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control43()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control42), Nothing)
            __ctrl.DataField = "Description"
            __ctrl.UniqueName = "Description"
            __ctrl.SortExpression = "Description"
            __ctrl.HeaderText = "Description"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control46
            Return __ctrl
        End Function

        Public Sub __DataBind__control46(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("TreePath").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control45(ByVal __ctrl As Control)
            Dim __ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control46()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control45), Nothing)
            __ctrl.DataField = "TreePath"
            __ctrl.UniqueName = "TreePath"
            __ctrl.SortExpression = "TreePath"
            __ctrl.HeaderText = "TreePath"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control49
            Return __ctrl
        End Function

        Public Sub __DataBind__control49(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("SiteLocation").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control48(ByVal __ctrl As Control)
            Dim __ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control49()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control48), Nothing)
            __ctrl.DataField = "SiteLocation"
            __ctrl.UniqueName = "SiteLocation"
            __ctrl.SortExpression = "SiteLocation"
            __ctrl.HeaderText = "SiteLocation"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As Telerik.Web.UI.GridDateTimeColumn
            Dim __ctrl As Telerik.Web.UI.GridDateTimeColumn = New Telerik.Web.UI.GridDateTimeColumn()
            __ctrl.DataField = "LastUpdated"
            __ctrl.HeaderText = "Password Last Updated"
            __ctrl.SortExpression = "LastUpdated"
            __ctrl.UniqueName = "LastUpdated"
            __ctrl.DataType = GetType(DateTime)
            __ctrl.ItemStyle.Width = New Unit(165, UnitType.Pixel)
            __ctrl.HeaderStyle.Width = New Unit(165, UnitType.Pixel)
            __ctrl.FilterControlWidth = New Unit(140, UnitType.Pixel)
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control53() As Image
            Dim __ctrl As Image = New Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ResetStatusImage"
            __ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
            CType(__ctrl, IAttributeAccessor).SetAttribute("CommandName", "FilterAuditing")
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control53
            Return __ctrl
        End Function

        Public Sub __DataBinding__control53(ByVal sender As Object, ByVal e As EventArgs)
            Dim dataBindingExpressionBuilderTarget As Image = CType(sender, Image)
            Dim Container As Telerik.Web.UI.GridItem = CType(dataBindingExpressionBuilderTarget.BindingContainer, Telerik.Web.UI.GridItem)
            dataBindingExpressionBuilderTarget.ImageUrl = Convert.ToString(Me.Eval("ResetImage").ToString(), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control55() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control55
            Return __ctrl
        End Function

        Public Sub __DataBind__control55(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(Me.Eval("ResetTooltip").ToString(), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control54() As Telerik.Web.UI.RadToolTip
            Dim __ctrl As Telerik.Web.UI.RadToolTip = New Telerik.Web.UI.RadToolTip()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ResetRadToolTip"
            __ctrl.TargetControlID = "ResetStatusImage"
            __ctrl.CssClass = "NotesRadToolTip"
            __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
            __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
            __ctrl.Skin = "Silk"
            __ctrl.Sticky = True
            Dim __ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control55()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control52(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            Dim __ctrl1 As Image = Me.__BuildControl__control53()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            Dim __ctrl2 As Telerik.Web.UI.RadToolTip = Me.__BuildControl__control54()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control52), Nothing)
            __ctrl.UniqueName = "ResetStatus"
            __ctrl.Visible = True
            __ctrl.SortExpression = "ResetStatus"
            __ctrl.HeaderText = "Reset Status"
            __ctrl.DataType = GetType(String)
            __ctrl.AllowFiltering = False
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            __ctrl.HeaderStyle.Width = New Unit(85, UnitType.Pixel)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control58() As Image
            Dim __ctrl As Image = New Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ValidationStatusImage"
            __ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
            CType(__ctrl, IAttributeAccessor).SetAttribute("CommandName", "FilterAuditing")
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control58
            Return __ctrl
        End Function

        Public Sub __DataBinding__control58(ByVal sender As Object, ByVal e As EventArgs)
            Dim dataBindingExpressionBuilderTarget As Image = CType(sender, Image)
            Dim Container As Telerik.Web.UI.GridItem = CType(dataBindingExpressionBuilderTarget.BindingContainer, Telerik.Web.UI.GridItem)
            dataBindingExpressionBuilderTarget.ImageUrl = Convert.ToString(Me.Eval("HeartbeatImage").ToString(), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control60() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control60
            Return __ctrl
        End Function

        Public Sub __DataBind__control60(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(Me.Eval("HeartbeatTooltip").ToString(), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control59() As Telerik.Web.UI.RadToolTip
            Dim __ctrl As Telerik.Web.UI.RadToolTip = New Telerik.Web.UI.RadToolTip()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "HeartbeatRadToolTip"
            __ctrl.TargetControlID = "ValidationStatusImage"
            __ctrl.CssClass = "NotesRadToolTip"
            __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
            __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
            __ctrl.Skin = "Silk"
            __ctrl.Sticky = True
            Dim __ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control60()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control57(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                             "))
            Dim __ctrl1 As Image = Me.__BuildControl__control58()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                             "))
            Dim __ctrl2 As Telerik.Web.UI.RadToolTip = Me.__BuildControl__control59()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control56() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control57), Nothing)
            __ctrl.UniqueName = "HeartbeatStatus"
            __ctrl.Visible = True
            __ctrl.SortExpression = "HeartbeatStatus"
            __ctrl.HeaderText = "Heartbeat Status"
            __ctrl.DataType = GetType(String)
            __ctrl.AllowFiltering = False
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            __ctrl.HeaderStyle.Width = New Unit(115, UnitType.Pixel)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control63() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control63
            Return __ctrl
        End Function

        Public Sub __DataBind__control63(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("Dependencies").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control62(ByVal __ctrl As Control)
            Dim __ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control63()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control61() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control62), Nothing)
            __ctrl.DataField = "Dependencies"
            __ctrl.UniqueName = "Dependencies"
            __ctrl.SortExpression = "Dependencies"
            __ctrl.HeaderText = "Dependencies"
            __ctrl.DataType = GetType(String)
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            __ctrl.HeaderStyle.Width = New Unit(50, UnitType.Pixel)
            __ctrl.Reorderable = False
            __ctrl.AllowFiltering = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control21(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
            Dim __ctrl1 As Telerik.Web.UI.GridClientSelectColumn = Me.__BuildControl__control22()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control23()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control27()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control30()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control34()
            __ctrl.Add(__ctrl5)
            Dim __ctrl6 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control37()
            __ctrl.Add(__ctrl6)
            Dim __ctrl7 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control41()
            __ctrl.Add(__ctrl7)
            Dim __ctrl8 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control44()
            __ctrl.Add(__ctrl8)
            Dim __ctrl9 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control47()
            __ctrl.Add(__ctrl9)
            Dim __ctrl10 As Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control50()
            __ctrl.Add(__ctrl10)
            Dim __ctrl11 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control51()
            __ctrl.Add(__ctrl11)
            Dim __ctrl12 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control56()
            __ctrl.Add(__ctrl12)
            Dim __ctrl13 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control61()
            __ctrl.Add(__ctrl13)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control20(ByVal __ctrl As Telerik.Web.UI.GridTableView)
            Dim keyNames As String() = New String(8) {}
            keyNames(0) = "PasswordID"
            keyNames(1) = "Title"
            keyNames(2) = "PasswordList"
            keyNames(3) = "Description"
            keyNames(4) = "UserName"
            keyNames(5) = "TreePath"
            keyNames(6) = "AccountType"
            keyNames(7) = "HostID"
            keyNames(8) = "SiteID"
            __ctrl.DataKeyNames = keyNames
            keyNames = New String(8) {}
            keyNames(0) = "PasswordID"
            keyNames(1) = "Title"
            keyNames(2) = "PasswordList"
            keyNames(3) = "Description"
            keyNames(4) = "UserName"
            keyNames(5) = "TreePath"
            keyNames(6) = "AccountType"
            keyNames(7) = "HostID"
            keyNames(8) = "SiteID"
            __ctrl.ClientDataKeyNames = keyNames
            __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.NextPrev
            Me.__BuildControl__control21(__ctrl.Columns)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control64(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
            __ctrl.CaseSensitive = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control66(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
            __ctrl.AllowRowSelect = True
            __ctrl.UseClientSelectColumnOnly = True
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control67(ByVal __ctrl As Telerik.Web.UI.GridResizing)
            __ctrl.AllowResizeToFit = True
            __ctrl.AllowColumnResize = True
            __ctrl.AllowRowResize = False
            __ctrl.ResizeGridOnColumnResize = False
            __ctrl.ClipCellContentOnResize = False
            __ctrl.EnableRealTimeResize = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control68(ByVal __ctrl As Telerik.Web.UI.GridClientEvents)
            __ctrl.OnRowCreated = "rowCreated"
            __ctrl.OnRowSelected = "rowSelected"
            __ctrl.OnRowDeselected = "rowDeselected"
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control65(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
            __ctrl.AllowColumnsReorder = True
            __ctrl.ReorderColumnsOnClient = False
            __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
            __ctrl.EnableRowHoverStyle = True
            Me.__BuildControl__control66(__ctrl.Selecting)
            Me.__BuildControl__control67(__ctrl.Resizing)
            Me.__BuildControl__control68(__ctrl.ClientEvents)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control70(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
            __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
            __ctrl.Duration = 200
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control69(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
            __ctrl.Skin = "Metro"
            __ctrl.EnableTheming = True
            Me.__BuildControl__control70(__ctrl.CollapseAnimation)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid
            Dim __ctrl As Telerik.Web.UI.RadGrid = New Telerik.Web.UI.RadGrid()
            Me.RadGrid1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadGrid1"
            __ctrl.AllowPaging = True
            __ctrl.AllowSorting = True
            __ctrl.Skin = "Metro"
            __ctrl.AutoGenerateColumns = False
            __ctrl.AllowFilteringByColumn = True
            CType(__ctrl, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            __ctrl.ShowStatusBar = True
            __ctrl.EnableLinqExpressions = False
            __ctrl.AllowMultiRowSelection = True
            Me.__BuildControl__control20(__ctrl.MasterTableView)
            Me.__BuildControl__control64(__ctrl.GroupingSettings)
            Me.__BuildControl__control65(__ctrl.ClientSettings)
            Me.__BuildControl__control69(__ctrl.FilterMenu)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordsPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim __ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
            Me.PasswordsPanel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PasswordsPanel"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim __ctrl1 As Telerik.Web.UI.RadGrid = Me.__BuildControlRadGrid1()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control72() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Grid Layout Actions..."
            __ctrl.Font.Italic = True
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control73() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 10 Records"
            __ctrl.Value = "10"
            __ctrl.ImageUrl = "/images/black-bars-10-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control74() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 20 Records"
            __ctrl.Value = "20"
            __ctrl.ImageUrl = "/images/black-bars-20-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control75() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 30 Records"
            __ctrl.Value = "30"
            __ctrl.ImageUrl = "/images/black-bars-30-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control76() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 40 Records"
            __ctrl.Value = "40"
            __ctrl.ImageUrl = "/images/black-bars-40-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control77() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 50 Records"
            __ctrl.Value = "50"
            __ctrl.ImageUrl = "/images/black-bars-50-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control78() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to All Records"
            __ctrl.Value = "0"
            __ctrl.ImageUrl = "/images/black-bars-all-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control71(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
            Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control72()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control73()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control74()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control75()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control76()
            __ctrl.Add(__ctrl5)
            Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control77()
            __ctrl.Add(__ctrl6)
            Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control78()
            __ctrl.Add(__ctrl7)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlGridActionsComboBox1() As Telerik.Web.UI.RadComboBox
            Dim __ctrl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
            Me.GridActionsComboBox1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GridActionsComboBox1"
            __ctrl.Skin = "Metro"
            __ctrl.Width = New Unit(160, UnitType.Pixel)
            __ctrl.AutoPostBack = True
            __ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
            Me.__BuildControl__control71(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGridActions() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.GridActions = __ctrl
            __ctrl.ID = "GridActions"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: inline;")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim __ctrl1 As Telerik.Web.UI.RadComboBox = Me.__BuildControlGridActionsComboBox1()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As Image
            Dim __ctrl As Image = New Image()
            Me.Image1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image1"
            __ctrl.ImageUrl = "~/images/black-auditing-16.png"
            __ctrl.ImageAlign = ImageAlign.Baseline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control87() As Telerik.Web.UI.RadMenuItem
            Dim __ctrl As Telerik.Web.UI.RadMenuItem = New Telerik.Web.UI.RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.FocusedCssClass = "BaseColor"
            __ctrl.Text = "Delete From Queue"
            __ctrl.ImageUrl = "~/images/black-delete-16.png"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "cursor: pointer;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control86(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
            Dim __ctrl1 As Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control87()
            __ctrl.Add(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control85() As Telerik.Web.UI.RadMenuItem
            Dim __ctrl As Telerik.Web.UI.RadMenuItem = New Telerik.Web.UI.RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.GroupSettings.OffsetY = 2
            __ctrl.GroupSettings.OffsetX = 1
            __ctrl.PostBack = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
            __ctrl.ImageUrl = "~/images/action3.png"
            __ctrl.HoveredImageUrl = "~/images/action3_hover.png"
            __ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
            __ctrl.Value = "RootMenu"
            Me.__BuildControl__control86(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control84(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
            Dim __ctrl1 As Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control85()
            __ctrl.Add(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control83() As Telerik.Web.UI.RadMenu
            Dim __ctrl As Telerik.Web.UI.RadMenu = New Telerik.Web.UI.RadMenu()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadMenu1"
            __ctrl.Skin = "Metro"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "padding-left: 15px; z-index: 10;")
            __ctrl.OnClientItemClicking = "onGridMenuClicked"
            __ctrl.BorderColor = System.Drawing.Color.Transparent
            __ctrl.BackColor = System.Drawing.Color.Transparent
            __ctrl.ForeColor = System.Drawing.Color.Transparent
            __ctrl.ClickToOpen = True
            __ctrl.ExpandAnimation.Duration = 1
            __ctrl.CollapseAnimation.Duration = 1
            Me.__BuildControl__control84(__ctrl.Items)
            AddHandler __ctrl.ItemClick, AddressOf Me.RadMenu1_ItemClick
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control82(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            Dim __ctrl1 As Telerik.Web.UI.RadMenu = Me.__BuildControl__control83()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control81() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control82), Nothing)
            __ctrl.UniqueName = "ActionsColumn"
            __ctrl.HeaderText = "Actions"
            __ctrl.AllowFiltering = False
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            __ctrl.HeaderStyle.Width = New Unit(60, UnitType.Pixel)
            __ctrl.ItemStyle.Width = New Unit(60, UnitType.Pixel)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control88() As Telerik.Web.UI.GridDateTimeColumn
            Dim __ctrl As Telerik.Web.UI.GridDateTimeColumn = New Telerik.Web.UI.GridDateTimeColumn()
            __ctrl.DataField = "QueuedAt"
            __ctrl.HeaderText = "Queued At"
            __ctrl.SortExpression = "QueuedAt"
            __ctrl.UniqueName = "QueuedAt"
            __ctrl.DataType = GetType(DateTime)
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            __ctrl.ItemStyle.Width = New Unit(140, UnitType.Pixel)
            __ctrl.HeaderStyle.Width = New Unit(140, UnitType.Pixel)
            __ctrl.ItemStyle.Wrap = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control91() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                            ")
            __ctrl.SetStaticString(1, vbCrLf & "                                        ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control91
            Return __ctrl
        End Function

        Public Sub __DataBind__control91(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(Me.Eval("PasswordID"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control90(ByVal __ctrl As Control)
            Dim __ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control91()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control92(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control89() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control90), Nothing)
            __ctrl.DataField = "PasswordID"
            __ctrl.UniqueName = "PasswordID"
            __ctrl.SortExpression = "PasswordID"
            __ctrl.HeaderText = "PasswordID"
            __ctrl.DataType = GetType(Integer)
            __ctrl.HeaderStyle.Width = New Unit(50, UnitType.Pixel)
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            __ctrl.Visible = True
            Me.__BuildControl__control92(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control95() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control95
            Return __ctrl
        End Function

        Public Sub __DataBind__control95(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("Title")), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control94(ByVal __ctrl As Control)
            Dim __ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control95()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control96(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control93() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control94), Nothing)
            __ctrl.DataField = "Title"
            __ctrl.UniqueName = "Title"
            __ctrl.SortExpression = "Title"
            __ctrl.HeaderText = "Title"
            __ctrl.DataType = GetType(String)
            __ctrl.ItemStyle.Wrap = False
            Me.__BuildControl__control96(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control99() As Image
            Dim __ctrl As Image = New Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "DomainHostImage"
            __ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
            __ctrl.Width = New Unit(14, UnitType.Pixel)
            __ctrl.Height = New Unit(14, UnitType.Pixel)
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: top;")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control99
            Return __ctrl
        End Function

        Public Sub __DataBinding__control99(ByVal sender As Object, ByVal e As EventArgs)
            Dim dataBindingExpressionBuilderTarget As Image = CType(sender, Image)
            Dim Container As Telerik.Web.UI.GridItem = CType(dataBindingExpressionBuilderTarget.BindingContainer, Telerik.Web.UI.GridItem)
            dataBindingExpressionBuilderTarget.ImageUrl = Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "ADAccount").ToString()) = "False", "~/images/black-hosts-16.png", "~/images/black-active-directory-16.png"), CultureInfo.CurrentCulture)
            dataBindingExpressionBuilderTarget.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "DomainOrHost").ToString()) = "", "false", "true"))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control100() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                            ")
            __ctrl.SetStaticString(1, vbCrLf & "                                    </div>" & vbCrLf & "                                        ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control100
            Return __ctrl
        End Function

        Public Sub __DataBind__control100(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "DomainOrHost").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("DomainOrHost").ToString())), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control98(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            Dim __ctrl1 As Image = Me.__BuildControl__control99()
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As DataBoundLiteralControl = Me.__BuildControl__control100()
            __parser.AddParsedSubObject(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control97() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control98), Nothing)
            __ctrl.UniqueName = "DomainOrHost"
            __ctrl.DataField = "DomainOrHost"
            __ctrl.SortExpression = "DomainOrHost"
            __ctrl.HeaderText = "Domain or Host"
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control103() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                            ")
            __ctrl.SetStaticString(1, vbCrLf & "                                        ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control103
            Return __ctrl
        End Function

        Public Sub __DataBind__control103(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("UserName")), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control102(ByVal __ctrl As Control)
            Dim __ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control103()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control104(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control101() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control102), Nothing)
            __ctrl.DataField = "UserName"
            __ctrl.UniqueName = "UserName"
            __ctrl.SortExpression = "UserName"
            __ctrl.HeaderText = "UserName"
            __ctrl.DataType = GetType(String)
            __ctrl.AllowFiltering = True
            Me.__BuildControl__control104(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control107() As Image
            Dim __ctrl As Image = New Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AccountTypeImage"
            __ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control107
            Return __ctrl
        End Function

        Public Sub __DataBinding__control107(ByVal sender As Object, ByVal e As EventArgs)
            Dim dataBindingExpressionBuilderTarget As Image = CType(sender, Image)
            Dim Container As Telerik.Web.UI.GridItem = CType(dataBindingExpressionBuilderTarget.BindingContainer, Telerik.Web.UI.GridItem)
            dataBindingExpressionBuilderTarget.ImageUrl = Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "ImageFileName").ToString()) = "", "~/images/spacer.gif", "~/images/LookupImages/" & HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "ImageFileName").ToString())), CultureInfo.CurrentCulture)
            CType(dataBindingExpressionBuilderTarget, IAttributeAccessor).SetAttribute("title", Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "AccountType").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control108() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                            ")
            __ctrl.SetStaticString(1, vbCrLf & "                                        ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control108
            Return __ctrl
        End Function

        Public Sub __DataBind__control108(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "AccountType").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "AccountType").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("AccountType"))), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control106(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            Dim __ctrl1 As Image = Me.__BuildControl__control107()
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As DataBoundLiteralControl = Me.__BuildControl__control108()
            __parser.AddParsedSubObject(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control105() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control106), Nothing)
            __ctrl.DataField = "AccountType"
            __ctrl.UniqueName = "AccountType"
            __ctrl.SortExpression = "AccountType"
            __ctrl.HeaderText = "Account Type"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control111() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                            ")
            __ctrl.SetStaticString(1, vbCrLf & "                                        ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control111
            Return __ctrl
        End Function

        Public Sub __DataBind__control111(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "Description").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "Description").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("Description"))), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control110(ByVal __ctrl As Control)
            Dim __ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control111()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control109() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control110), Nothing)
            __ctrl.DataField = "Description"
            __ctrl.UniqueName = "Description"
            __ctrl.SortExpression = "Description"
            __ctrl.HeaderText = "Description"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control114() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control114
            Return __ctrl
        End Function

        Public Sub __DataBind__control114(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("TreePath").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control113(ByVal __ctrl As Control)
            Dim __ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control114()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control112() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control113), Nothing)
            __ctrl.DataField = "TreePath"
            __ctrl.UniqueName = "TreePath"
            __ctrl.SortExpression = "TreePath"
            __ctrl.HeaderText = "TreePath"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control117() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                            ")
            __ctrl.SetStaticString(1, vbCrLf & "                                        ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control117
            Return __ctrl
        End Function

        Public Sub __DataBind__control117(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("SiteLocation")), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control116(ByVal __ctrl As Control)
            Dim __ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control117()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control118(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control115() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control116), Nothing)
            __ctrl.DataField = "SiteLocation"
            __ctrl.UniqueName = "SiteLocation"
            __ctrl.SortExpression = "SiteLocation"
            __ctrl.HeaderText = "Site Location"
            __ctrl.DataType = GetType(String)
            __ctrl.AllowFiltering = True
            Me.__BuildControl__control118(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control121() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control121
            Return __ctrl
        End Function

        Public Sub __DataBind__control121(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("Dependencies")), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control120(ByVal __ctrl As Control)
            Dim __ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control121()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control122(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control119() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control120), Nothing)
            __ctrl.DataField = "Dependencies"
            __ctrl.UniqueName = "Dependencies"
            __ctrl.SortExpression = "Dependencies"
            __ctrl.HeaderText = "Dependencies"
            __ctrl.DataType = GetType(String)
            __ctrl.HeaderStyle.Width = New Unit(80, UnitType.Pixel)
            __ctrl.ItemStyle.Width = New Unit(80, UnitType.Pixel)
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Me.__BuildControl__control122(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control80(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
            Dim __ctrl1 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control81()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control88()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control89()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control93()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control97()
            __ctrl.Add(__ctrl5)
            Dim __ctrl6 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control101()
            __ctrl.Add(__ctrl6)
            Dim __ctrl7 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control105()
            __ctrl.Add(__ctrl7)
            Dim __ctrl8 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control109()
            __ctrl.Add(__ctrl8)
            Dim __ctrl9 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control112()
            __ctrl.Add(__ctrl9)
            Dim __ctrl10 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control115()
            __ctrl.Add(__ctrl10)
            Dim __ctrl11 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control119()
            __ctrl.Add(__ctrl11)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control79(ByVal __ctrl As Telerik.Web.UI.GridTableView)
            Dim keyNames As String() = New String(1) {}
            keyNames(0) = "PasswordID"
            keyNames(1) = "ResetTaskQueueID"
            __ctrl.DataKeyNames = keyNames
            keyNames = New String(1) {}
            keyNames(0) = "PasswordID"
            keyNames(1) = "ResetTaskQueueID"
            __ctrl.ClientDataKeyNames = keyNames
            __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.Advanced
            Me.__BuildControl__control80(__ctrl.Columns)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control123(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
            __ctrl.CaseSensitive = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control125(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
            __ctrl.AllowRowSelect = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control126(ByVal __ctrl As Telerik.Web.UI.GridResizing)
            __ctrl.AllowResizeToFit = True
            __ctrl.AllowColumnResize = True
            __ctrl.AllowRowResize = False
            __ctrl.ResizeGridOnColumnResize = False
            __ctrl.ClipCellContentOnResize = False
            __ctrl.EnableRealTimeResize = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control124(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
            __ctrl.AllowColumnsReorder = True
            __ctrl.ReorderColumnsOnClient = False
            __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
            __ctrl.EnableRowHoverStyle = True
            Me.__BuildControl__control125(__ctrl.Selecting)
            Me.__BuildControl__control126(__ctrl.Resizing)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control128(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
            __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
            __ctrl.Duration = 200
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control127(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
            __ctrl.Skin = "Metro"
            __ctrl.EnableTheming = True
            Me.__BuildControl__control128(__ctrl.CollapseAnimation)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadGrid2() As Telerik.Web.UI.RadGrid
            Dim __ctrl As Telerik.Web.UI.RadGrid = New Telerik.Web.UI.RadGrid()
            Me.RadGrid2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadGrid2"
            __ctrl.AllowPaging = True
            __ctrl.AllowSorting = True
            __ctrl.Skin = "Metro"
            __ctrl.AutoGenerateColumns = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            __ctrl.PageSize = 10
            __ctrl.ShowStatusBar = True
            __ctrl.AllowFilteringByColumn = True
            __ctrl.EnableLinqExpressions = False
            __ctrl.AllowMultiRowSelection = False
            Me.__BuildControl__control79(__ctrl.MasterTableView)
            Me.__BuildControl__control123(__ctrl.GroupingSettings)
            Me.__BuildControl__control124(__ctrl.ClientSettings)
            Me.__BuildControl__control127(__ctrl.FilterMenu)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRefreshQueuedResetsButton() As LinkButton
            Dim __ctrl As LinkButton = New LinkButton()
            Me.RefreshQueuedResetsButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RefreshQueuedResetsButton"
            __ctrl.CssClass = "stLink"
            __ctrl.CausesValidation = False
            __ctrl.OnClientClick = "RefreshGrid();"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl("Refresh Grid"))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDeleteQueuedRecordsButton() As LinkButton
            Dim __ctrl As LinkButton = New LinkButton()
            Me.DeleteQueuedRecordsButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "DeleteQueuedRecordsButton"
            __ctrl.CssClass = "stLink"
            __ctrl.CausesValidation = False
            __ctrl.OnClientClick = "return confirmDeleteAllQueued();"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl("Delete All Queued Records"))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control130() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Grid Layout Actions..."
            __ctrl.Font.Italic = True
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control131() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 10 Records"
            __ctrl.Value = "10"
            __ctrl.ImageUrl = "/images/black-bars-10-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control132() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 20 Records"
            __ctrl.Value = "20"
            __ctrl.ImageUrl = "/images/black-bars-20-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control133() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 30 Records"
            __ctrl.Value = "30"
            __ctrl.ImageUrl = "/images/black-bars-30-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control134() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 40 Records"
            __ctrl.Value = "40"
            __ctrl.ImageUrl = "/images/black-bars-40-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control135() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 50 Records"
            __ctrl.Value = "50"
            __ctrl.ImageUrl = "/images/black-bars-50-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control136() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to All Records"
            __ctrl.Value = "0"
            __ctrl.ImageUrl = "/images/black-bars-all-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control129(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
            Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control130()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control131()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control132()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control133()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control134()
            __ctrl.Add(__ctrl5)
            Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control135()
            __ctrl.Add(__ctrl6)
            Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control136()
            __ctrl.Add(__ctrl7)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlGridActionsComboBox2() As Telerik.Web.UI.RadComboBox
            Dim __ctrl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
            Me.GridActionsComboBox2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GridActionsComboBox2"
            __ctrl.Skin = "Metro"
            __ctrl.Width = New Unit(160, UnitType.Pixel)
            __ctrl.AutoPostBack = True
            __ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
            Me.__BuildControl__control129(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDiv1() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.Div1 = __ctrl
            __ctrl.ID = "Div1"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: inline;")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim __ctrl1 As Telerik.Web.UI.RadComboBox = Me.__BuildControlGridActionsComboBox2()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim __ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MainPanel"
            __ctrl.Width = New Unit(100, UnitType.Percentage)
            __ctrl.Height = New Unit(100, UnitType.Percentage)
            __ctrl.CssClass = "mainPanel"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "                    <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "                        <div class=""title"">" & vbCrLf & "                            "))
            Dim __ctrl1 As Image = Me.__BuildControlImage2()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5722, 1216, True))
            Dim __ctrl2 As Telerik.Web.UI.RadAutoCompleteBox = Me.__BuildControlUserAccounts()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6938, 517, True))
            Dim __ctrl3 As Telerik.Web.UI.RadComboBox = Me.__BuildControlSites()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7455, 364, True))
            Dim __ctrl4 As LinkButton = Me.__BuildControlSearchButton()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7819, 454, True))
            Dim __ctrl5 As RadioButtonList = Me.__BuildControlUserOptions()
            __parser.AddParsedSubObject(__ctrl5)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        </td>" & vbCrLf & "                                                        <td>"))
            Dim __ctrl6 As Image = Me.__BuildControlSearchLoadingImage()
            __parser.AddParsedSubObject(__ctrl6)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8273, 1116, True))
            Dim __ctrl7 As Telerik.Web.UI.RadDateTimePicker = Me.__BuildControlRadDatePicker1()
            __parser.AddParsedSubObject(__ctrl7)
            __parser.AddParsedSubObject(New LiteralControl("                                                            " & vbCrLf & "                                                         </td>" & vbCrLf & "                                                        <td style=""vertical-align: bottom;"">"))
            Dim __ctrl8 As LinkButton = Me.__BuildControlNowButton()
            __parser.AddParsedSubObject(__ctrl8)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9389, 319, True))
            Dim __ctrl9 As Label = Me.__BuildControlSelectedRecordCount()
            __parser.AddParsedSubObject(__ctrl9)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                                                            "))
            Dim __ctrl10 As LinkButton = Me.__BuildControlAddSelectedRecordsButton()
            __parser.AddParsedSubObject(__ctrl10)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9708, 377, True))
            Dim __ctrl11 As Label = Me.__BuildControlTotalRecordsLabel()
            __parser.AddParsedSubObject(__ctrl11)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                                                            "))
            Dim __ctrl12 As LinkButton = Me.__BuildControlAddAllRecordsButton()
            __parser.AddParsedSubObject(__ctrl12)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10085, 731, True))
            Dim __ctrl13 As Image = Me.__BuildControlSearchLoadingImage2()
            __parser.AddParsedSubObject(__ctrl13)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10816, 462, True))
            Dim __ctrl14 As Image = Me.__BuildControlImage3()
            __parser.AddParsedSubObject(__ctrl14)
            __parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;Search Results</div>" & vbCrLf & "                        "))
            Dim __ctrl15 As Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlPasswordsPanel()
            __parser.AddParsedSubObject(__ctrl15)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <div style=""margin-top: 8px;"">" & vbCrLf & vbCrLf & "                            "))
            Dim __ctrl16 As HtmlGenericControl = Me.__BuildControlGridActions()
            __parser.AddParsedSubObject(__ctrl16)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & vbCrLf & "                        <br />" & vbCrLf & "                        " & vbCrLf & "                        <div class=""title"">"))
            Dim __ctrl17 As Image = Me.__BuildControlImage1()
            __parser.AddParsedSubObject(__ctrl17)
            __parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;Password Reset Queue</div>" & vbCrLf & "                        "))
            Dim __ctrl18 As Telerik.Web.UI.RadGrid = Me.__BuildControlRadGrid2()
            __parser.AddParsedSubObject(__ctrl18)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <div style=""margin-top: 8px;"">" & vbCrLf & vbCrLf & "                            "))
            Dim __ctrl19 As LinkButton = Me.__BuildControlRefreshQueuedResetsButton()
            __parser.AddParsedSubObject(__ctrl19)
            __parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            "))
            Dim __ctrl20 As LinkButton = Me.__BuildControlDeleteQueuedRecordsButton()
            __parser.AddParsedSubObject(__ctrl20)
            __parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "    "))
            Dim __ctrl21 As HtmlGenericControl = Me.__BuildControlDiv1()
            __parser.AddParsedSubObject(__ctrl21)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    </div>" & vbCrLf & "                </div>" & vbCrLf & "                </div>" & vbCrLf & "            "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSelectedIDs() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.SelectedIDs = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SelectedIDs"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim __ctrl As HtmlForm = New HtmlForm()
            Me.form1 = __ctrl
            __ctrl.ID = "form1"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim __ctrl1 As Telerik.Web.UI.RadScriptManager = Me.__BuildControlRadScriptManager1()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim __ctrl2 As Telerik.Web.UI.RadAjaxManager = Me.__BuildControlRadAjaxManager1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "            "))
            Dim __ctrl3 As Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlMainPanel()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & vbCrLf & "         "))
            Dim __ctrl4 As TextBox = Me.__BuildControlSelectedIDs()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New LiteralControl("  " & vbCrLf & "    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As admin_passwords_bulkpasswordresets_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            Dim __ctrl1 As HtmlHead = Me.__BuildControlHead1()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            Dim __ctrl2 As HtmlForm = Me.__BuildControlform1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1958021454
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
