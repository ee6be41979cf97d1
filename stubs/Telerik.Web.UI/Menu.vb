' Stand-in for Telerik.Web.UI (a commercial control library that no registry serves): the menu and the
' tooltip. A root menu item opens its child items; a child item with PostBack posts back and raises ItemClick.
Imports System.IO
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI
    Public Class RadMenu
        Inherits WebControl
        Implements IPostBackEventHandler

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property Skin As String
        Public Property OnClientItemClicking As String
        ''' <summary>
        ''' ClickToOpen, ExpandAnimation and CollapseAnimation are stored but never read, so in this
        ''' stub they change nothing, whereas the real RadMenu uses them to open groups on click and
        ''' to animate them.
        ''' </summary>
        Public Property ClickToOpen As Boolean
        Public ReadOnly Property ExpandAnimation As New AnimationSettings
        Public ReadOnly Property CollapseAnimation As New AnimationSettings
        Public ReadOnly Property Items As New RadMenuItemCollection

        Public Event ItemClick As RadMenuEventHandler

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadMenu RadMenu_" & Skin)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            RenderItems(writer, Items, "", "rmRootGroup")
        End Sub

        Private Sub RenderItems(writer As HtmlTextWriter, items As RadMenuItemCollection, path As String, groupClass As String)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, groupClass)
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            For i = 0 To items.Count - 1
                Dim item = items(i)
                Dim itemPath = path & i
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmItem")
                writer.RenderBeginTag(HtmlTextWriterTag.Li)
                writer.AddAttribute(HtmlTextWriterAttribute.Href, "#")
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmLink")
                writer.AddAttribute("data-text", item.Text)
                writer.AddAttribute("data-value", item.Value)
                Dim postBack = If(item.PostBack AndAlso item.Items.Count = 0, Page.ClientScript.GetPostBackEventReference(Me, itemPath), "")
                writer.AddAttribute(HtmlTextWriterAttribute.Onclick, $"return TelerikStub.menuItemClicking(this, '{OnClientItemClicking}', function () {{ {postBack} }});")
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                If Not String.IsNullOrEmpty(item.ImageUrl) Then
                    writer.AddAttribute(HtmlTextWriterAttribute.Src, ResolveClientUrl(item.ImageUrl))
                    writer.AddAttribute(HtmlTextWriterAttribute.Alt, "")
                    writer.RenderBeginTag(HtmlTextWriterTag.Img)
                    writer.RenderEndTag()
                End If
                writer.WriteEncodedText(item.Text)
                writer.RenderEndTag()
                If item.Items.Count > 0 Then
                    writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
                    RenderItems(writer, item.Items, itemPath & ":", "rmGroup")
                End If
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Dim item As RadMenuItem = Nothing
            Dim level = Items
            For Each index In eventArgument.Split(":"c)
                item = level(CInt(index))
                level = item.Items
            Next
            RaiseEvent ItemClick(Me, New RadMenuEventArgs(item))
        End Sub
    End Class

    Public Class RadMenuItem
        Inherits WebControl

        Public Property Text As String = ""
        Public Property Value As String = ""
        Public Property ImageUrl As String
        ''' <summary>
        ''' This stub never reads HoveredImageUrl, ExpandedImageUrl, FocusedCssClass or
        ''' GroupSettings when rendering, unlike the real menu item.
        ''' </summary>
        Public Property HoveredImageUrl As String
        Public Property ExpandedImageUrl As String
        Public Property FocusedCssClass As String
        Public Property PostBack As Boolean = True
        Public ReadOnly Property GroupSettings As New RadMenuItemGroupSettings
        Public ReadOnly Property Items As New RadMenuItemCollection
    End Class

    Public Class RadMenuItemCollection
        Inherits List(Of RadMenuItem)
    End Class

    Public Class RadMenuItemGroupSettings
        Public Property OffsetX As Integer
        Public Property OffsetY As Integer
    End Class

    Public Delegate Sub RadMenuEventHandler(sender As Object, e As RadMenuEventArgs)

    Public Class RadMenuEventArgs
        Inherits EventArgs

        Public Sub New(item As RadMenuItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As RadMenuItem
    End Class

    ''' <summary>Shows its content as the tooltip (title) of its target control.</summary>
    Public Class RadToolTip
        Inherits WebControl

        Public Property TargetControlID As String
        Public Property RelativeTo As ToolTipRelativeDisplay
        Public Property Position As ToolTipPosition
        Public Property Skin As String
        Public Property Sticky As Boolean

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Using content As New StringWriter
                RenderChildren(New HtmlTextWriter(content))
                CType(NamingContainer.FindControl(TargetControlID), WebControl).ToolTip = content.ToString().Trim()
            End Using
        End Sub

        ''' <summary>
        ''' Renders nothing, so the content reaches the page only as the target's title attribute;
        ''' the real RadToolTip renders its own popup, and Position, RelativeTo, Sticky and Skin do
        ''' nothing here.
        ''' </summary>
        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub
    End Class

    Public Enum ToolTipRelativeDisplay
        Element
    End Enum

    Public Enum ToolTipPosition
        BottomCenter
    End Enum
End Namespace
