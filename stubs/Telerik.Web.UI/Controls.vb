' Stand-in for the commercial control suite that the page names (Telerik.Web.UI): only the types and
' members that the page and its code-behind call, doing their work with plain ASP.NET WebForms controls.
Namespace Telerik.Web.UI

    Public Class RadScriptManager
        Inherits System.Web.UI.ScriptManager
    End Class

    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    ' Renders its contents (the page hands it a render method).
    Public Class RadCodeBlock
        Inherits Control
    End Class

    ' Keeps its settings and renders nothing: postbacks stay full postbacks.
    Public Class RadAjaxManager
        Inherits Control
        Public ReadOnly Property AjaxSettings As New List(Of AjaxSetting)
        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub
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
        Public Property UpdatePanelHeight As Unit
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
    End Class

    Public Class AnimationSettings
        Public Property Type As AnimationType
        Public Property Duration As Integer
    End Class

    Public Enum AnimationType
        None
        OutQuint
    End Enum

    ' A tab's click posts back and selects the page view of the same index in MultiPageID.
    Public Class RadTabStrip
        Inherits WebControl
        Implements IPostBackEventHandler
        Public Property Skin As String
        Public Property MultiPageID As String
        Public ReadOnly Property Tabs As New List(Of RadTab)

        Public Property SelectedIndex As Integer
            Get
                Return If(ViewState("SelectedIndex"), 0)
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            SelectedIndex = CInt(eventArgument)
            CType(NamingContainer.FindControl(MultiPageID), RadMultiPage).SelectedIndex = SelectedIndex
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For i As Integer = 0 To Tabs.Count - 1
                writer.AddAttribute(HtmlTextWriterAttribute.Href, Page.ClientScript.GetPostBackClientHyperlink(Me, i.ToString()))
                writer.AddAttribute(HtmlTextWriterAttribute.Class, If(i = SelectedIndex, "rtsLink rtsSelected", "rtsLink"))
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                writer.WriteEncodedText(Tabs(i).Text)
                writer.RenderEndTag()
            Next
        End Sub
    End Class

    Public Class RadTab
        Public Property Text As String
    End Class

    ' Renders every page view inside the form; only the selected one shows.
    Public Class RadMultiPage
        Inherits WebControl
        Public Property SelectedIndex As Integer
            Get
                Return If(ViewState("SelectedIndex"), 0)
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim index As Integer = 0
            For Each child As Control In Controls
                If TypeOf child Is RadPageView Then
                    CType(child, RadPageView).Style("display") = If(index = SelectedIndex, "block", "none")
                    index += 1
                End If
            Next
            MyBase.RenderContents(writer)
        End Sub
    End Class

    Public Class RadPageView
        Inherits WebControl
        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub
    End Class

End Namespace
