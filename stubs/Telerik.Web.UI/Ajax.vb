' Stand-in for Telerik.Web.UI (a commercial control library that no registry serves): the script and
' AJAX parts, and what the other parts share. Pages post back in full, so the AJAX manager and panels only
' keep their settings.
Imports System.Web.UI
Imports System.Web.UI.WebControls

<Assembly: WebResource("Telerik.Web.UI.Client.js", "text/javascript")>
<Assembly: WebResource("Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png", "image/png")>

Namespace Telerik.Web
    Public NotInheritable Class SkinRegistrar
        Public Shared Function GetWebResourceUrl(page As Page, type As Type, resourceName As String) As String
            Return page.ClientScript.GetWebResourceUrl(type, resourceName)
        End Function
    End Class
End Namespace

Namespace Telerik.Web.UI
    ''' <summary>Registers the stand-in's one client script on the page.</summary>
    Public Class RadScriptManager
        Inherits Control

        Public Property AsyncPostBackTimeout As Integer

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Page.ClientScript.RegisterClientScriptResource(GetType(RadScriptManager), "Telerik.Web.UI.Client.js")
        End Sub
    End Class

    Public Class RadAjaxManager
        Inherits WebControl

        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection

        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub
    End Class

    Public Class AjaxSettingsCollection
        Inherits List(Of AjaxSetting)
    End Class

    Public Class AjaxSetting
        Public Property AjaxControlID As String
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits List(Of AjaxUpdatedControl)
    End Class

    Public Class AjaxUpdatedControl
        Public Property ControlID As String
    End Class

    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    Public Class RadCodeBlock
        Inherits Control
    End Class

    Public Class AnimationSettings
        Public Property Type As AnimationType
        Public Property Duration As Integer
    End Class

    Public Enum AnimationType
        OutQuint
    End Enum

    ''' <summary>A naming container of one data item (a grid row, an autocomplete item), data-bound with it.</summary>
    Public MustInherit Class DataItemContainer
        Inherits Control
        Implements IDataItemContainer

        Protected Sub New(dataItem As Object, index As Integer)
            Me.DataItem = dataItem
            DataItemIndex = index
        End Sub

        Public ReadOnly Property DataItem As Object Implements IDataItemContainer.DataItem
        Public ReadOnly Property DataItemIndex As Integer Implements IDataItemContainer.DataItemIndex
        Public ReadOnly Property DisplayIndex As Integer Implements IDataItemContainer.DisplayIndex
            Get
                Return DataItemIndex
            End Get
        End Property
    End Class

    ''' <summary>The rows of a data source: a DataTable's rows as DataRowViews, else the items of the enumerable.</summary>
    Friend Module DataItems
        Public Function Rows(dataSource As Object) As List(Of Object)
            If TypeOf dataSource Is ComponentModel.IListSource Then dataSource = CType(dataSource, ComponentModel.IListSource).GetList()
            Return If(TryCast(dataSource, IEnumerable)?.Cast(Of Object)().ToList(), New List(Of Object))
        End Function
    End Module
End Namespace
