' Stand-in for ComponentOne's C1.C1PrintDocument, which no package registry serves. It holds only
' the members TermGrpsPrint uses: text and lines are placed in inches on the current page, kept
' page by page in Pages, and drawn through System.Drawing.Printing when printed or previewed.
Namespace C1.C1PrintDocument

    Public Enum UnitTypeEnum
        Inch
    End Enum

    Public Enum AlignHorzEnum
        Left
        Center
        Right
    End Enum

    ''' <summary>One piece of a page: a text in a box of the given width, or a line to (X2, Y2).</summary>
    Public Class RenderItem
        Public X, Y, Width, X2, Y2 As Single
        Public Text As String
        Public Font As Font
        Public Color As Color
        Public Align As AlignHorzEnum
    End Class

    Public Class C1PrintDocument
        Inherits PrintDocument

        Public Property AutoDisposeRenderObjects As Boolean
        Public Property DefaultUnit As UnitTypeEnum = UnitTypeEnum.Inch
        ''' <summary>What was rendered, page by page; it stays after EndDoc and Dispose.</summary>
        Public ReadOnly Property Pages As New List(Of List(Of RenderItem))
        ''' <summary>The document last sent to the printer by Print.</summary>
        Public Shared Property LastPrinted As C1PrintDocument
        Private printIndex As Integer

        Public ReadOnly Property PageSettings As PageSettings
            Get
                Return DefaultPageSettings
            End Get
        End Property

        Public Sub StartDoc()
            Pages.Clear()
            Pages.Add(New List(Of RenderItem))
        End Sub

        Public Sub NewPage()
            Pages.Add(New List(Of RenderItem))
        End Sub

        Public Sub EndDoc()
        End Sub

        Public Sub RenderDirectText(ByVal x As Single, ByVal y As Single, ByVal text As String, ByVal width As Single, ByVal font As Font, ByVal color As Color, ByVal align As AlignHorzEnum)
            Pages(Pages.Count - 1).Add(New RenderItem With {.X = x, .Y = y, .Width = width, .Text = If(text, ""), .Font = font, .Color = color, .Align = align})
        End Sub

        Public Sub RenderDirectLine(ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single)
            Pages(Pages.Count - 1).Add(New RenderItem With {.X = x1, .Y = y1, .X2 = x2, .Y2 = y2})
        End Sub

        ''' <summary>Sends the pages to the printer; a print dialog is offered when showDialog is True.</summary>
        Public Overloads Sub Print(ByVal showDialog As Boolean)
            If showDialog Then
                Using dlg As New PrintDialog With {.Document = Me}
                    If dlg.ShowDialog() <> DialogResult.OK Then Return
                End Using
            End If
            ' The preview pane leaves its own controller on the document once it has drawn the pages.
            PrintController = New StandardPrintController
            Print()
            LastPrinted = Me
        End Sub

        Protected Overrides Sub OnBeginPrint(ByVal e As PrintEventArgs)
            MyBase.OnBeginPrint(e)
            OriginAtMargins = True
            ' Mono does not turn the page for landscape, so a landscape page goes as a turned paper size.
            With DefaultPageSettings
                If .Landscape Then
                    .PaperSize = New PaperSize("Landscape", .PaperSize.Height, .PaperSize.Width)
                    .Landscape = False
                End If
            End With
            printIndex = Math.Max(0, PrinterSettings.FromPage - 1)
        End Sub

        Protected Overrides Sub OnPrintPage(ByVal e As PrintPageEventArgs)
            MyBase.OnPrintPage(e)
            ' The page is drawn on a 200 dpi image in hundredths of an inch, then the image on the
            ' printer: Mono's printer graphics places text at another scale than lines.
            Dim w As Integer = e.PageBounds.Width, h As Integer = e.PageBounds.Height
            Using bmp As New Bitmap(w * 2, h * 2)
                bmp.SetResolution(100, 100)
                Using g As Graphics = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    g.ScaleTransform(2, 2)
                    If printIndex < Pages.Count Then
                        For Each it As RenderItem In Pages(printIndex)
                            If it.Text Is Nothing Then
                                g.DrawLine(Pens.Black, it.X * 100, it.Y * 100, it.X2 * 100, it.Y2 * 100)
                            Else
                                Using sf As New StringFormat(StringFormatFlags.NoWrap), br As New SolidBrush(it.Color)
                                    sf.Alignment = CType(it.Align, StringAlignment)
                                    g.DrawString(it.Text, it.Font, br, New RectangleF(it.X * 100, it.Y * 100, it.Width * 100, it.Font.GetHeight(100)), sf)
                                End Using
                            End If
                        Next
                    End If
                End Using
                e.Graphics.DrawImage(bmp, 0, 0, w, h)
            End Using
            printIndex += 1
            e.HasMorePages = printIndex < Pages.Count
        End Sub
    End Class

End Namespace
