' Stand-in for Telerik.Web.UI (a commercial control library that no registry serves): the input controls,
' rendered as plain HTML form fields whose posted values become their state.
Imports System.Collections.Specialized
Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI
    ''' <summary>A drop-down list: a select whose posted value becomes the selection.</summary>
    Public Class RadComboBox
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Select)
        End Sub

        Public Property Skin As String
        Public Property MaxHeight As Unit
        Public Property DropDownWidth As Unit
        Public Property NoWrap As Boolean
        Public Property AutoPostBack As Boolean
        Public Property CausesValidation As Boolean
        Public Property Filter As RadComboBoxFilter
        Public Property AllowCustomText As Boolean
        Public Property MarkFirstMatch As Boolean
        Public Property OnClientSelectedIndexChanging As String
        Public ReadOnly Property Items As New RadComboBoxItemCollection

        Public Event SelectedIndexChanged As EventHandler

        Public Property SelectedValue As String
            Get
                Return If(CStr(ViewState("SelectedValue")), If(Items.Count > 0, Items(0).Value, ""))
            End Get
            Set(value As String)
                ViewState("SelectedValue") = value
            End Set
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return Math.Max(0, Items.FindIndex(Function(item) item.Value = SelectedValue))
            End Get
            Set(value As Integer)
                SelectedValue = Items(value).Value
            End Set
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute("data-index", SelectedIndex.ToString())
            Dim postBack = If(AutoPostBack, Page.ClientScript.GetPostBackEventReference(Me, ""), "")
            writer.AddAttribute(HtmlTextWriterAttribute.Onchange, $"if (TelerikStub.comboChanging(this, '{OnClientSelectedIndexChanging}')) {{ {postBack} }}")
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim selected = SelectedIndex
            For i = 0 To Items.Count - 1
                writer.AddAttribute(HtmlTextWriterAttribute.Value, Items(i).Value)
                If i = selected Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                If Not String.IsNullOrEmpty(Items(i).ImageUrl) Then writer.AddStyleAttribute("background", $"url({ResolveClientUrl(Items(i).ImageUrl)}) no-repeat left center")
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(Items(i).Text)
                writer.RenderEndTag()
            Next
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted = postCollection(postDataKey)
            Dim changed = posted <> SelectedValue
            SelectedValue = posted
            Return changed
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RadComboBoxItem
        Inherits WebControl

        Public Sub New()
        End Sub

        Public Sub New(text As String, value As String)
            Me.Text = text
            Me.Value = value
        End Sub

        Public Property Text As String = ""
        Public Property Value As String = ""
        Public Property ImageUrl As String
    End Class

    Public Class RadComboBoxItemCollection
        Inherits List(Of RadComboBoxItem)
    End Class

    Public Enum RadComboBoxFilter
        Contains
    End Enum

    ''' <summary>A text input offering its data items' texts; a posted text equal to an item's text becomes its one entry.</summary>
    Public Class RadAutoCompleteBox
        Inherits WebControl
        Implements IPostBackDataHandler

        Private _text As String = ""

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Span)
        End Sub

        Public Property DropDownItemTemplate As ITemplate
        Public Property DropDownWidth As Unit
        Public Property DropDownHeight As Unit
        Public Property Skin As String
        Public Property MaxResultCount As Integer
        Public Property ShowLoadingIcon As Boolean
        Public Property DataTextField As String
        Public Property DataValueField As String
        Public Property AllowCustomEntry As Boolean
        Public Property InputType As RadAutoCompleteInputType
        Public ReadOnly Property TextSettings As New AutoCompleteTextSettings
        Public Property OnClientLoad As String
        Public Property AutoPostBack As Boolean
        Public Property DataSource As Object

        ''' <summary>
        ''' Entries are worked out from the posted text on each read, so DataSource must be set on
        ''' every request. Only text equal to an item's text makes an entry, and AllowCustomEntry is
        ''' ignored. Telerik keeps the entries it was given and, with custom entries allowed, also
        ''' accepts other text.
        ''' </summary>
        Public ReadOnly Property Entries As AutoCompleteBoxEntryCollection
            Get
                Dim found As New AutoCompleteBoxEntryCollection
                For Each row In DataItems.Rows(DataSource)
                    If _text <> "" AndAlso DataBinder.Eval(row, DataTextField).ToString() = _text Then
                        found.Add(New AutoCompleteBoxEntry With {.Text = _text, .Value = DataBinder.Eval(row, DataValueField).ToString()})
                        Exit For
                    End If
                Next
                Return found
            End Get
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim rows = DataItems.Rows(DataSource)
            ' Every row is offered; MaxResultCount, which limits the list in Telerik, is not
            ' applied.
            For i = 0 To rows.Count - 1
                Dim item As New AutoCompleteBox.DropDownItem(rows(i), i)
                DropDownItemTemplate.InstantiateIn(item)
                Controls.Add(item)
                item.DataBind()
            Next
            Page.ClientScript.RegisterStartupScript(GetType(RadAutoCompleteBox), ClientID, $"TelerikStub.autoCompleteLoaded('{ClientID}_Input', '{OnClientLoad}');", True)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim entries = Me.Entries
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "text")
            writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID & "_Input")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, If(entries.Count = 1, entries(0).Text, ""))
            writer.AddAttribute("list", ClientID & "_List")
            writer.AddAttribute("autocomplete", "off")
            writer.AddStyleAttribute(HtmlTextWriterStyle.Width, "100%")
            If AutoPostBack Then writer.AddAttribute(HtmlTextWriterAttribute.Onchange, Page.ClientScript.GetPostBackEventReference(Me, ""))
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
            writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID & "_List")
            writer.RenderBeginTag("datalist")
            For Each item As AutoCompleteBox.DropDownItem In Controls
                writer.AddAttribute(HtmlTextWriterAttribute.Value, DataBinder.Eval(item.DataItem, DataTextField).ToString())
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                item.RenderControl(writer)
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub

        ''' <summary>
        ''' Always False, so no event follows a changed text; Telerik's box raises EntryAdded and
        ''' EntryRemoved.
        ''' </summary>
        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            _text = If(postCollection(postDataKey), "").Trim()
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

    Public Class AutoCompleteTextSettings
        Public Property SelectionMode As RadAutoCompleteSelectionMode
    End Class

    Public Class AutoCompleteBoxEntry
        Public Property Text As String
        Public Property Value As String
    End Class

    Public Class AutoCompleteBoxEntryCollection
        Inherits List(Of AutoCompleteBoxEntry)
    End Class

    Public Enum RadAutoCompleteInputType
        Token
    End Enum

    Public Enum RadAutoCompleteSelectionMode
        [Single]
    End Enum

    ''' <summary>A text input of a date and time; the posted text becomes SelectedDate.</summary>
    Public Class RadDateTimePicker
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Input)
        End Sub

        Public Property Skin As String
        Public ReadOnly Property DateInput As New RadDateInput
        Public Property SelectedDate As DateTime?

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "text")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, If(SelectedDate?.ToString("yyyy-MM-dd HH:mm", CultureInfo.InvariantCulture), ""))
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted As DateTime
            ' Text that does not parse gives a null SelectedDate. No SelectedDateChanged event is
            ' ever raised, unlike Telerik's picker.
            SelectedDate = If(DateTime.TryParse(postCollection(postDataKey), CultureInfo.InvariantCulture, DateTimeStyles.None, posted), posted, CType(Nothing, DateTime?))
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

    Public Class RadDateInput
        Public Property ID As String
    End Class
End Namespace

Namespace Telerik.Web.UI.AutoCompleteBox
    ''' <summary>The naming container that one data item of a RadAutoCompleteBox is rendered in.</summary>
    Public Class DropDownItem
        Inherits DataItemContainer

        Public Sub New(dataItem As Object, index As Integer)
            MyBase.New(dataItem, index)
        End Sub
    End Class
End Namespace
