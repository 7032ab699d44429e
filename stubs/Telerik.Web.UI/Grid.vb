' Stand-in for the commercial control suite (Telerik.Web.UI): grid, menu and barcode, with only the
' members the page calls. Skins, animations, resizing, reordering, filtering and sorting are plain properties.
Imports System.Collections
Imports System.ComponentModel

Namespace Telerik.Web.UI

    ' Renders its template columns' header texts, one GridDataItem a data item, PageSize rows a page with Next/Prev.
    Public Class RadGrid
        Inherits WebControl
        Implements INamingContainer, IPostBackEventHandler
        Public Property Skin As String
        Public Property AllowPaging As Boolean
        Public Property AllowSorting As Boolean
        Public Property AutoGenerateColumns As Boolean
        Public Property ShowHeader As Boolean
        Public Property AllowFilteringByColumn As Boolean
        Public Property PageSize As Integer = 10
        Public Property ShowStatusBar As Boolean
        Public Property EnableLinqExpressions As Boolean
        Public Property DataSource As Object
        Public ReadOnly Property MasterTableView As New GridTableView
        Public ReadOnly Property GroupingSettings As New GridGroupingSettings
        Public ReadOnly Property ClientSettings As New GridClientSettings
        Public ReadOnly Property FilterMenu As New GridFilterMenu
        Private _rowCount As Integer

        Public Property CurrentPageIndex As Integer
            Get
                Return If(ViewState("CurrentPageIndex"), 0)
            End Get
            Set(value As Integer)
                ViewState("CurrentPageIndex") = value
            End Set
        End Property

        Public Overrides Sub DataBind()
            Dim data As Object = DataSource
            If TypeOf data Is IListSource Then data = CType(data, IListSource).GetList()
            Dim items As New List(Of Object)
            For Each dataItem As Object In CType(data, IEnumerable)
                items.Add(dataItem)
            Next
            _rowCount = items.Count
            Dim pageCount As Integer = Math.Max(1, CInt(Math.Ceiling(_rowCount / PageSize)))
            CurrentPageIndex = Math.Max(0, Math.Min(CurrentPageIndex, pageCount - 1))
            Controls.Clear()
            Dim first As Integer = If(AllowPaging, CurrentPageIndex * PageSize, 0)
            Dim last As Integer = If(AllowPaging, Math.Min(first + PageSize, _rowCount), _rowCount) - 1
            For i As Integer = first To last
                Dim item As New GridDataItem() With {.DataItem = items(i)}
                ' Named by its first data key, so that a postback from a row reaches the row the user saw.
                item.ID = "i" & item.GetDataKeyValue(MasterTableView.DataKeyNames(0)).ToString()
                Controls.Add(item)
                For Each column As GridTemplateColumn In MasterTableView.Columns
                    Dim cell As New TableCell()
                    cell.Visible = column.Visible
                    If column.ItemTemplate IsNot Nothing Then column.ItemTemplate.InstantiateIn(cell)
                    item.Cells.Add(cell)
                Next
                item.DataBind()
            Next
        End Sub

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            CurrentPageIndex += If(eventArgument = "Next", 1, -1)
            DataBind()
        End Sub

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Table
            End Get
        End Property

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.RenderBeginTag(HtmlTextWriterTag.Tr)
            For Each column As GridTemplateColumn In MasterTableView.Columns
                If column.Visible Then
                    writer.RenderBeginTag(HtmlTextWriterTag.Th)
                    writer.WriteEncodedText(column.HeaderText)
                    writer.RenderEndTag()
                End If
            Next
            writer.RenderEndTag()
            RenderChildren(writer)
            If AllowPaging AndAlso _rowCount > PageSize Then
                writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                writer.AddAttribute(HtmlTextWriterAttribute.Colspan, MasterTableView.Columns.Count.ToString())
                writer.RenderBeginTag(HtmlTextWriterTag.Td)
                If CurrentPageIndex > 0 Then RenderPagerLink(writer, "Prev")
                writer.Write(" Page " & (CurrentPageIndex + 1).ToString() & " of " & Math.Ceiling(_rowCount / PageSize).ToString() & " ")
                If (CurrentPageIndex + 1) * PageSize < _rowCount Then RenderPagerLink(writer, "Next")
                writer.RenderEndTag()
                writer.RenderEndTag()
            End If
        End Sub

        Private Sub RenderPagerLink(writer As HtmlTextWriter, argument As String)
            writer.AddAttribute(HtmlTextWriterAttribute.Href, Page.ClientScript.GetPostBackClientHyperlink(Me, argument))
            writer.RenderBeginTag(HtmlTextWriterTag.A)
            writer.Write(argument)
            writer.RenderEndTag()
        End Sub
    End Class

    ' One row of the grid, the binding container of its templates.
    Public Class GridItem
        Inherits TableRow
        Implements INamingContainer, IDataItemContainer
        Public Property DataItem As Object Implements IDataItemContainer.DataItem

        Public ReadOnly Property DataItemIndex As Integer Implements IDataItemContainer.DataItemIndex
            Get
                Return Parent.Controls.IndexOf(Me)
            End Get
        End Property

        Public ReadOnly Property DisplayIndex As Integer Implements IDataItemContainer.DisplayIndex
            Get
                Return DataItemIndex
            End Get
        End Property
    End Class

    Public Class GridDataItem
        Inherits GridItem
        ''' <summary>
        ''' This stub reads the field from the bound DataItem, so a value exists only after DataBind
        ''' in the same request; Telerik's RadGrid keeps its DataKeyNames values across postbacks.
        ''' </summary>
        Public Function GetDataKeyValue(keyName As String) As Object
            Return DataBinder.Eval(DataItem, keyName)
        End Function
    End Class

    Public Class GridTableView
        Public Property DataKeyNames As String()
        Public Property ClientDataKeyNames As String()
        Public ReadOnly Property PagerStyle As New GridPagerStyle
        Public ReadOnly Property Columns As New GridColumnCollection
    End Class

    Public Class GridColumnCollection
        Inherits List(Of GridTemplateColumn)
    End Class

    Public Class GridPagerStyle
        Public Property Mode As GridPagerMode
    End Class

    Public Enum GridPagerMode
        NextPrev
    End Enum

    Public Class GridTemplateColumn
        Public Property ItemTemplate As ITemplate
        Public Property UniqueName As String
        Public Property HeaderText As String
        Public Property DataField As String
        Public Property SortExpression As String
        Public Property AllowFiltering As Boolean = True
        Public Property Visible As Boolean = True
        Public Property FilterControlWidth As Unit
        Public ReadOnly Property HeaderStyle As New TableItemStyle
        Public ReadOnly Property ItemStyle As New TableItemStyle
    End Class

    Public Class GridGroupingSettings
        Public Property CaseSensitive As Boolean
    End Class

    Public Class GridClientSettings
        Public Enum GridColumnsReorderMethod
            Swap
            Reorder
        End Enum
        Public Property AllowColumnsReorder As Boolean
        Public Property ReorderColumnsOnClient As Boolean
        Public Property ColumnsReorderMethod As GridColumnsReorderMethod
        Public Property EnableRowHoverStyle As Boolean
        Public ReadOnly Property Selecting As New GridSelecting
        Public ReadOnly Property Resizing As New GridResizing
    End Class

    Public Class GridSelecting
        Public Property AllowRowSelect As Boolean
    End Class

    Public Class GridResizing
        Public Property AllowResizeToFit As Boolean
        Public Property AllowColumnResize As Boolean
        Public Property AllowRowResize As Boolean
        Public Property ResizeGridOnColumnResize As Boolean
        Public Property ClipCellContentOnResize As Boolean
        Public Property EnableRealTimeResize As Boolean
    End Class

    Public Class GridFilterMenu
        Public Property Skin As String
        Public Property EnableTheming As Boolean
        Public ReadOnly Property CollapseAnimation As New AnimationSettings
    End Class

    ' Renders its items as links; a click asks OnClientItemClicking (which may cancel) and raises ItemClick.
    Public Class RadMenu
        Inherits WebControl
        Implements IPostBackEventHandler
        Public Property Skin As String
        Public Property OnClientItemClicking As String
        Public Property ClickToOpen As Boolean
        Public ReadOnly Property ExpandAnimation As New AnimationSettings
        Public ReadOnly Property CollapseAnimation As New AnimationSettings
        Public ReadOnly Property Items As New RadMenuItemCollection
        Public Event ItemClick As RadMenuEventHandler

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            RaiseEvent ItemClick(Me, New RadMenuEventArgs With {.Item = Items(CInt(eventArgument))})
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For i As Integer = 0 To Items.Count - 1
                writer.AddAttribute(HtmlTextWriterAttribute.Href, Page.ClientScript.GetPostBackClientHyperlink(Me, i.ToString()))
                If Not String.IsNullOrEmpty(OnClientItemClicking) Then
                    ' The client handler gets the anchor element as sender and an object with only
                    ' set_cancel; Telerik passes the client menu object and event args that also
                    ' offer get_item, so a handler that uses those fails here.
                    writer.AddAttribute(HtmlTextWriterAttribute.Onclick, "var a={c:false,set_cancel:function(v){this.c=v;}};" & OnClientItemClicking & "(this,a);return !a.c;")
                End If
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmLink")
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                writer.WriteEncodedText(Items(i).Text)
                writer.RenderEndTag()
            Next
        End Sub
    End Class

    Public Class RadMenuItemCollection
        Inherits List(Of RadMenuItem)
    End Class

    Public Class RadMenuItem
        Public Property Text As String
        Public Property Value As String
    End Class

    Public Class RadMenuEventArgs
        Inherits EventArgs
        Public Property Item As RadMenuItem
    End Class

    Public Delegate Sub RadMenuEventHandler(sender As Object, e As RadMenuEventArgs)

    Public Enum BarcodeType
        QRCode = 23
    End Enum

    Public Enum ErrorCorrectionLevel
        L
        M
        Q
        H
    End Enum

    Public Class QRCodeSettings
        Public Property ErrorCorrectionLevel As ErrorCorrectionLevel = ErrorCorrectionLevel.M
    End Class

    ' Renders its Text, kept across postbacks, as a QR code image (QRCoder) when Type is QRCode; nothing without Text.
    Public Class RadBarcode
        Inherits WebControl
        Public Property Type As BarcodeType
        Public ReadOnly Property QRCodeSettings As New QRCodeSettings

        Public Property Text As String
            Get
                Return CStr(ViewState("Text"))
            End Get
            Set(value As String)
                ViewState("Text") = value
            End Set
        End Property

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            If Not String.IsNullOrEmpty(Text) Then MyBase.Render(writer)
        End Sub

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Img
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            If Type = BarcodeType.QRCode AndAlso Not String.IsNullOrEmpty(Text) Then
                Dim data = New QRCoder.QRCodeGenerator().CreateQrCode(Text, CType(QRCodeSettings.ErrorCorrectionLevel, QRCoder.QRCodeGenerator.ECCLevel))
                writer.AddAttribute(HtmlTextWriterAttribute.Src, "data:image/png;base64," & Convert.ToBase64String(New QRCoder.PngByteQRCode(data).GetGraphic(10)))
            End If
        End Sub
    End Class

End Namespace
