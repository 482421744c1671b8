' Stand-in for ComponentOne's C1.Win.C1PrintPreview, which no package registry serves. It holds only
' the members TermGrpsPrint uses: a toolbar whose page buttons move through the pages, a
' System.Windows.Forms.PrintPreviewControl that shows the document, and Print.
Imports Doc = C1.C1PrintDocument.C1PrintDocument

Namespace C1.Win.C1PrintPreview

    Public Enum ToolBarButtonActionEnum
        None
        FileOpen
        FileSave
        FilePrint
        FilePageSetup
        Reflow
        [Stop]
        DocumentInfo
        ShowNavigationBar
        MouseHand
        MouseZoom
        MouseZoomOut
        MouseSelect
        FindText
        GoFirst
        GoPrevious
        GoNext
        GoLast
        HistoryPrevious
        HistoryNext
        ZoomOut
        ZoomIn
        ViewActualSize
        ViewFullPage
        ViewPageWidth
        ViewTwoPages
        ViewFourPages
        Help
    End Enum

    Public Class PreviewToolBarButton
        Inherits ToolBarButton
        Public Property Action As ToolBarButtonActionEnum
    End Class

    ''' <summary>The page view; ZoomFactor is its zoom, 1 for actual size.</summary>
    Public Class PreviewPane
        Inherits PrintPreviewControl
        Public Property ZoomFactor As Single
            Get
                Return CSng(Zoom)
            End Get
            Set(ByVal value As Single)
                Zoom = value
            End Set
        End Property
    End Class

    ''' <summary>The side bar with the outline and thumbnail views; Padding is in pixels.</summary>
    Public Class NavigationBar
        Inherits Panel
        Public ReadOnly Property OutlineView As New TreeView
        Public ReadOnly Property ThumbnailsView As New ListView
        Public Shadows Property Padding As Point
    End Class

    Public Class C1PrintPreview
        Inherits UserControl
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property PreviewPane As New PreviewPane With {.Dock = DockStyle.Fill}
        Public ReadOnly Property NavigationBar As New NavigationBar With {.Dock = DockStyle.Left}
        Public ReadOnly Property Splitter As New Splitter
        Public ReadOnly Property StatusBar As New StatusBar
        Public ReadOnly Property ToolBar As New ToolBar With {.Appearance = ToolBarAppearance.Flat, .ShowToolTips = True, .TextAlign = ToolBarTextAlign.Right}
        ''' <summary>The page settings in their saved text form; the document's own settings are used to print.</summary>
        Public Property C1DPageSettings As String
        Private doc As Doc

        Public Sub New()
            Controls.AddRange(New Control() {PreviewPane, Splitter, NavigationBar, StatusBar, ToolBar})
            AddHandler ToolBar.ButtonClick, AddressOf ToolBar_ButtonClick
        End Sub

        Public Property Document As Doc
            Get
                Return doc
            End Get
            Set(ByVal value As Doc)
                doc = value
                PreviewPane.Document = value
                PreviewPane.InvalidatePreview()
                GoToPage(0)
            End Set
        End Property

        ''' <summary>The preview's own settings: its printer is the one Print uses.</summary>
        Public ReadOnly Property PageSettings As New PageSettings

        ''' <summary>Prints the document on the preview's printer: copies times, from page fromPage (1 for the first).</summary>
        Public Sub Print(ByVal showDialog As Boolean, ByVal copies As Integer, ByVal fromPage As Integer)
            If doc Is Nothing Then Return
            doc.PrinterSettings.PrinterName = PageSettings.PrinterSettings.PrinterName
            doc.PrinterSettings.Copies = CShort(copies)
            doc.PrinterSettings.FromPage = fromPage
            doc.Print(showDialog)
        End Sub

        ''' <summary>The buttons have no images here, so they show their tool tips as text.</summary>
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            For Each b As ToolBarButton In ToolBar.Buttons
                b.Text = b.ToolTipText
            Next
        End Sub

        Private Sub GoToPage(ByVal page As Integer)
            Dim last As Integer = If(doc Is Nothing, 0, doc.Pages.Count - 1)
            PreviewPane.StartPage = Math.Max(0, Math.Min(page, last))
            For Each b As ToolBarButton In ToolBar.Buttons
                Dim a As ToolBarButtonActionEnum = CType(b, PreviewToolBarButton).Action
                If a = ToolBarButtonActionEnum.GoFirst OrElse a = ToolBarButtonActionEnum.GoPrevious Then b.Enabled = PreviewPane.StartPage > 0
                If a = ToolBarButtonActionEnum.GoNext OrElse a = ToolBarButtonActionEnum.GoLast Then b.Enabled = PreviewPane.StartPage < last
            Next
        End Sub

        Private Sub ToolBar_ButtonClick(ByVal sender As Object, ByVal e As ToolBarButtonClickEventArgs)
            Select Case CType(e.Button, PreviewToolBarButton).Action
                Case ToolBarButtonActionEnum.GoFirst : GoToPage(0)
                Case ToolBarButtonActionEnum.GoPrevious : GoToPage(PreviewPane.StartPage - 1)
                Case ToolBarButtonActionEnum.GoNext : GoToPage(PreviewPane.StartPage + 1)
                Case ToolBarButtonActionEnum.GoLast : GoToPage(Integer.MaxValue)
            End Select
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
