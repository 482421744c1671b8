' Builds printable reports from betting transactions and venue data by drawing text and rules at
' fixed inch positions on a C1PrintDocument. Each public print method creates a fresh document in
' the pd field and sets orientation and margins. It calls StartDoc, fetches or reads its data,
' renders headers, rows and totals, and calls EndDoc. It then either prints at once when NoPreview
' is set, or hands the document to the preview control vp and shows this form. The transaction
' listings share a two-step row path: ReadTransaction copies one record of tx into the x and z
' fields, then RenderTransaction draws from those fields, so the read must come first for every
' row. Shared values such as lid, org, grp, sDt, eDt and InLocale choose what each query returns
' and how amounts are shown.
Option Strict Off
Option Explicit On

Imports C1.C1PrintDocument
Partial Public Class TermGrpsPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The document currently being built. Each print method replaces it, and RenderXColNames draws
    ''' on this field directly, while RenderTransaction is handed the document as a parameter.
    ''' </summary>
    Private pd As C1PrintDocument
    ''' <summary>
    ''' The x fields hold one transaction record as copied by ReadTransaction. They stay valid until
    ''' the next ReadTransaction call, and both RenderTransaction and the cash tallies in
    ''' printCashReport read them.
    ''' </summary>
    Private xcmy As String
    Private xorg As String
    Private xgrp As String
    Private xlid As Long
    Private xven As String
    Private xtid As String
    Private xtrk As String
    Private xser As String
    Private xdat As String
    Private xbtm As String
    Private xsig As String
    Private xrac As Integer
    ''' <summary>
    ''' Exchange rate of the current record. When InLocale is False, ReadTransaction multiplies the
    ''' money fields by it, but this rate itself is left unscaled.
    ''' </summary>
    Private xexr As Double
    Private xdol As Double
    Private xtps As String
    Private xprm As String
    Private xtxt As String
    Private xamt As Double
    Private xpay As Double
    Private xrfd As Double
    Private xcdt As String
    Private xctm As String
    Private xsts As String
    Private xflg As Integer
    Private xspt As String
    Private xldx As Long
    Private xvns As String

    ''' <summary>
    ''' The z fields are display strings that ReadTransaction formats from the x fields after any
    ''' exchange conversion, so they always match the values just read.
    ''' </summary>
    Private zdol As String
    Private zamt As String
    Private zpay As String
    Private zrfd As String
    Private zlid As String
    Private zldx As String
    Private zexr As String
    Private zflg As String
    Private zrac As String

    ''' <summary>
    ''' Builds the designer controls, including vp, btnPrint, btnClose and tBar, which the print and
    ''' event methods below use.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Prints one portrait page listing the venues of group gdx in org odx of cy. Rows are not
    ''' broken into pages: y grows by 0.15 per venue from 1.17. For example, venue 60 lands at 1.17
    ''' + 60 × 0.15 = 10.17 inches.
    ''' </summary>
    Public Sub printVenueList()
        Try
            Dim balText As String
            Dim title As String
            Dim cshText As String
            Dim flgText As String
            Dim vbal As Double
            Dim vcsh As Double
            Dim vacc As String
            Dim vlid As Long
            Dim vid As Integer
            Dim vpin As String
            Dim vorg As String
            Dim vgrp As String
            Dim vven As String
            Dim vtyp As String
            Dim vflg As Integer
            Dim y As Single
            Dim vdx As Integer

            ' A new document on every call, so nothing from an earlier report carries over.
            pd = New C1PrintDocument

            ' Margins are zero, so every x and y given below is measured from the paper edge
            ' itself.
            With pd
                .PageSettings.Landscape = False ' landscape ? printing
                .AutoDisposeRenderObjects = True
                ' With inches as the default unit, every coordinate and width passed to
                ' RenderDirectText and RenderDirectLine in this method is in inches.
                .DefaultUnit = UnitTypeEnum.Inch
                .PageSettings.Margins.Left = 0
                .PageSettings.Margins.Right = 0
                .PageSettings.Margins.Top = 0
                .PageSettings.Margins.Bottom = 0

                ' StartDoc opens the document for the RenderDirect calls; they must all come
                ' before EndDoc.
                .StartDoc()

                '' print header
                '
                title = TheHeader() & " VENUE LISTING" & " Dated: " & System.DateTime.Now
                ' The title carries the current date and time, so two printouts of the same data
                ' differ in this line.
                .RenderDirectText(1, 0.7, title, 8, f10b, Color.Black, AlignHorzEnum.Left)

                ''  print colnames
                '
                y = 1
                ' y is the running vertical cursor. The rule, label row and second rule sit at 1,
                ' 1.02 and 1.17 inches.
                .RenderDirectLine(1, y, 6.2, y)
                y += 0.02
                .RenderDirectText(1, y, "Org", 1, f8r, Color.Black, AlignHorzEnum.Left)
                .RenderDirectText(1.8, y, "Grp", 1, f8r, Color.Black, AlignHorzEnum.Left)
                .RenderDirectText(2.4, y, "Ven", 1, f8r, Color.Black, AlignHorzEnum.Left)
                .RenderDirectText(3.2, y, "Lid", 1, f8r, Color.Black, AlignHorzEnum.Left)
                .RenderDirectText(3.7, y, "Typ", 1, f8r, Color.Black, AlignHorzEnum.Left)
                .RenderDirectText(4.0, y, "Bal", 0.5, f8r, Color.Black, AlignHorzEnum.Center)
                .RenderDirectText(4.5, y, "Csh", 0.5, f8r, Color.Black, AlignHorzEnum.Center)
                .RenderDirectText(5.2, y, "Acc", 1, f8r, Color.Black, AlignHorzEnum.Left)
                .RenderDirectText(5.7, y, "Pin", 1, f8r, Color.Black, AlignHorzEnum.Left)
                .RenderDirectText(6.1, y, "flg", 1, f8r, Color.Black, AlignHorzEnum.Left)
                y += 0.15
                .RenderDirectLine(1, y, 6.2, y)

                ''  print venue listing
                '
                ' The venues are zero-based, from 0 through nvn − 1. With no venues only the
                ' header and closing rule print.
                For vdx = 0 To cy.org(odx).grp(gdx).nvn - 1

                    y += 0.15
                    vlid = cy.org(odx).grp(gdx).ven(vdx).lid
                    vorg = cy.org(odx).grp(gdx).ven(vdx).org
                    vgrp = cy.org(odx).grp(gdx).ven(vdx).grp
                    vven = cy.org(odx).grp(gdx).ven(vdx).ven
                    vtyp = cy.org(odx).grp(gdx).ven(vdx).typ
                    vbal = cy.org(odx).grp(gdx).ven(vdx).bal
                    vcsh = cy.org(odx).grp(gdx).ven(vdx).csh
                    vacc = cy.org(odx).grp(gdx).ven(vdx).acc
                    vpin = cy.org(odx).grp(gdx).ven(vdx).pin
                    vflg = cy.org(odx).grp(gdx).ven(vdx).flg

                    ' Under Option Strict Off vlid is narrowed to Integer. A lid beyond the Integer
                    ' range throws here and is reported by the Catch.
                    vid = vlid
                    ' Balance and cash go through EditDouble for display, while the flag is shown
                    ' with plain ToString.
                    balText = EditDouble(vbal)
                    cshText = EditDouble(vcsh)
                    flgText = vflg.ToString

                    .RenderDirectText(1, y, vorg, 1, f8r, Color.Black, AlignHorzEnum.Left)                              ' venue adm
                    .RenderDirectText(1.8, y, vgrp, 1, f8r, Color.Black, AlignHorzEnum.Left)                              ' group
                    .RenderDirectText(2.4, y, vven, 1, f8r, Color.Black, AlignHorzEnum.Left)                              ' venue
                    .RenderDirectText(3.2, y, vid, 1, f8r, Color.Black, AlignHorzEnum.Left)                              ' hub id
                    .RenderDirectText(3.7, y, vtyp, 1, f8r, Color.Black, AlignHorzEnum.Left)                              ' type
                    .RenderDirectText(4.0, y, balText, 0.5, f8r, Color.Black, AlignHorzEnum.Center)                              ' balance
                    .RenderDirectText(4.5, y, cshText, 0.5, f8r, Color.Black, AlignHorzEnum.Center)                              ' cash surplus
                    .RenderDirectText(5.2, y, vacc, 1, f8r, Color.Black, AlignHorzEnum.Left)                              ' Acct#
                    .RenderDirectText(5.7, y, vpin, 1, f8r, Color.Black, AlignHorzEnum.Left)                              ' Pin#
                    .RenderDirectText(6.1, y, flgText, 1, f8r, Color.Black, AlignHorzEnum.Left)                              ' Flag
                Next vdx
                ' The closing rule sits 0.18 below the last row. With no venues it falls at 1.35,
                ' just under the column header.
                y += 0.18
                .RenderDirectLine(1, y, 6.1, y)

                ' EndDoc finishes the document before it is printed or previewed.
                .EndDoc()
            End With

            ' NoPreview chooses between printing straight away and showing the finished document
            ' in the preview control of this form.
            If NoPreview Then
                pd.Print(False)
            Else
                vp.Document = pd
                Me.Show()
            End If
            pd.Dispose()

        Catch ex As Exception
            ' Any failure while building or printing is shown to the user through qa.Answer with
            ' the exception message and an OK-only preset.
            ans = qa.Answer("||VENUE LIST||" & ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            pd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Prints a landscape listing of the transactions returned for lid, org, grp and the sDt to eDt
    ''' range. It fits 45 rows per page, repeats the header on each page, and ends with amount,
    ''' payout and refund totals.
    ''' </summary>
    Public Sub printTransactions()

        ' The document is created before the Try, so the Catch can always dispose it.
        pd = New C1PrintDocument

        Try
            With pd
                .PageSettings.Landscape = True ' landscape ? printing
                .AutoDisposeRenderObjects = True
                .DefaultUnit = UnitTypeEnum.Inch
                .PageSettings.Margins.Left = 0
                .PageSettings.Margins.Right = 0
                .PageSettings.Margins.Top = 0
                .PageSettings.Margins.Bottom = 0

                .StartDoc()

                ' The fetched result is stored in the shared tx, which ReadTransaction reads by
                ' index.
                tx = wsd.GetTransactions(lid, org, grp, sDt, eDt)

                ' Or evaluates both sides. Either a failed query or an empty result prints the
                ' message instead of a listing.
                If tx.exm <> "success" Or tx.ntx = 0 Then
                    .RenderDirectText(1, 2, "NO TRANSACTIONS RETURNED!", 2, f14b, Color.Black, AlignHorzEnum.Right)
                Else

                    ' This local odx hides any odx of the same name outside this method, so the
                    ' org index used by other reports is not touched here.
                    Dim dx, cnt, odx As Integer
                    Dim ix, y As Single
                    Dim s As String
                    Dim samt, spay, srfd As Double

                    ix = 0.5
                    y = 1
                    For dx = 0 To tx.ntx - 1

                        ' cnt and odx move together and are both reset on a new page, so both
                        ' count rows on the current page.
                        cnt += 1                            ' item count
                        odx += 1                            ' item of page count

                        ' The 46th row of a page triggers a new page. Both counters restart at 1,
                        ' so that row becomes row 1 and gets the header.
                        If odx > 45 Then
                            .NewPage()
                            odx = 1
                            cnt = 1
                        End If

                        If odx = 1 Then
                            '   print header 
                            ' 
                            s = "TRANSACTION" & " Dated: "
                            ' A single-day range prints one date; otherwise the header shows
                            ' "start thru end".
                            If eDt = sDt Then
                                s = s & sDt
                            Else
                                s = s & sDt & " thru " & eDt
                            End If
                            ' The date line is right-aligned within an 8-inch box from x 0.5, so
                            ' it ends near x 8.5.
                            .RenderDirectText(0.5, 0.3, s, 8, f10b, Color.Black, AlignHorzEnum.Right)
                            s = TheHeader()
                            .RenderDirectText(0.5, 0.5, s, 7, f10b, Color.Black, AlignHorzEnum.Left)

                            '   print column header for listing
                            '
                            RenderXColNames(0.5, 0.7)
                        End If

                        ' Row position comes from the row-on-page count. Row 1 prints at 0.9 +
                        ' 0.15 = 1.05 and row 45 at 0.9 + 6.75 = 7.65 inches.
                        y = 0.9 + (cnt * 0.15)

                        ' ReadTransaction must run before RenderTransaction, which draws only from
                        ' the fields it fills.
                        ReadTransaction(dx)
                        ' cnt is passed as the record number, so the printed numbering restarts at
                        ' 1 on every page.
                        RenderTransaction(ix, y, pd, cnt)

                        ' The totals add the values after ReadTransaction, so they are already
                        ' converted when InLocale is False.
                        samt += xamt             ' accumulate statistics
                        spay += xpay
                        srfd += xrfd

                    Next dx

                    ' y still holds the last row position, so the underline and totals follow
                    ' directly after it on the final page.
                    .RenderDirectLine(0.5, y + 0.2, 10.5, y + 0.2)                                   ' underline
                    y = y + 0.3
                    .RenderDirectText(ix + 5.4, y, EditDouble(samt), 0.5, f8b, Color.Black, AlignHorzEnum.Center)           ' amt
                    .RenderDirectText(ix + 5.8, y, EditDouble(spay), 0.5, f8b, Color.Black, AlignHorzEnum.Center)           ' pay
                    .RenderDirectText(ix + 6.2, y, EditDouble(srfd), 0.5, f8b, Color.Black, AlignHorzEnum.Center)           ' rfd

                End If

                .EndDoc() : End With

            If NoPreview Then
                ' In direct-print mode a missing or invalid printer silently skips printing; the
                ' document is still ended and disposed.
                If PrinterAvailable(pd) Then
                    pd.Print(False)
                End If
            Else
                vp.Document = pd
                Me.Show()
            End If

            pd.Dispose()

        Catch ex As Exception
            ' Build, print or fetch failures are reported with the exception text, and the
            ' document is disposed.
            ans = qa.Answer("PRINT EXCEPTION||" & ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            pd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Prints a portrait summary of counts, amounts, payouts and average bet per venue from
    ''' GetVenueSummary, followed by a totals row taken from the summary itself rather than summed
    ''' from the rows.
    ''' </summary>
    Public Sub printTransactionVenue()
        Try
            Dim avg, amt, pay As Double
            Dim cnt As Integer
            Dim vdx As Integer
            Dim vven As String
            Dim vvn As wsSOLVARA.VenueSummary

            pd = New C1PrintDocument

            With pd
                .PageSettings.Landscape = False ' landscape ? printing
                .AutoDisposeRenderObjects = True
                .DefaultUnit = UnitTypeEnum.Inch
                .PageSettings.Margins.Left = 0
                .PageSettings.Margins.Right = 0
                .PageSettings.Margins.Top = 0
                .PageSettings.Margins.Bottom = 0

                .StartDoc()

                ' get venue summary

                vvn = wsd.GetVenueSummary(org, grp, sDt, eDt, InLocale)

                Dim icnt As Integer        ' totals
                Dim iamt, ipay, iavg As Double

                ' Totals are copied before the success check, so they are read even when the query
                ' failed.
                icnt = vvn.cnt
                iamt = vvn.amt
                ipay = vvn.pay
                iavg = vvn.avg

                '   print header 
                '
                Dim s As String
                ' The header and company line print before the result is checked, so a failed
                ' query still shows them above the message.
                s = "TRANSACTION VENUE SUMMARY" & " Dated: " & sDt & " - " & eDt
                .RenderDirectText(0.8, 0.5, s, 8, f10b, Color.Black, AlignHorzEnum.Left)
                s = TheHeader()
                .RenderDirectText(0.8, 0.7, s, 8, f10b, Color.Black, AlignHorzEnum.Left)


                ' Only the exm text is tested here; an empty venue list still prints the column
                ' header and totals.
                If vvn.exm <> "success" Then
                    .RenderDirectText(0.8, 2, "NO TRANSACTIONS RETURNED!", 8, f14b, Color.Black, AlignHorzEnum.Left)
                Else
                    Dim y As Single
                    Dim vpay, vamt, vavg As String
                    Dim vcnt As String
                    '   print column header for venue listing
                    '
                    y = 1
                    .RenderDirectLine(0.8, y, 5, y)
                    y += 0.02
                    .RenderDirectText(0.8, y, "Venue", 1, f8r, Color.Black, AlignHorzEnum.Left)
                    .RenderDirectText(1.6, y, "Amount", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(2.4, y, "Payout", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(3.2, y, "Count", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(4.0, y, "Avg.Bet", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    y += 0.15
                    .RenderDirectLine(0.8, y, 5, y)

                    For vdx = 1 To vvn.nvn
                        y += 0.15      ' next line
                        vven = vvn.trx(vdx).ven          ' venue
                        cnt = vvn.trx(vdx).cnt        ' count
                        amt = vvn.trx(vdx).amt        ' amounts
                        pay = vvn.trx(vdx).pay
                        avg = vvn.trx(vdx).avg

                        ' The integer count is widened to Double and formatted by EditDouble like
                        ' the money columns.
                        vcnt = EditDouble(cnt)
                        vamt = EditDouble(amt)
                        vpay = EditDouble(pay)
                        vavg = EditDouble(avg)

                        .RenderDirectText(0.8, y, vven, 1, f8b, Color.Black, AlignHorzEnum.Left)                                   ' venue
                        .RenderDirectText(1.6, y, vamt, 1, f8b, Color.Black, AlignHorzEnum.Center)       ' amount
                        .RenderDirectText(2.4, y, vpay, 1, f8b, Color.Black, AlignHorzEnum.Center)       ' payout
                        .RenderDirectText(3.2, y, vcnt, 1, f8b, Color.Black, AlignHorzEnum.Center)       ' count
                        .RenderDirectText(4.0, y, vavg, 1, f8b, Color.Black, AlignHorzEnum.Center)       ' average bet
                    Next vdx

                    y += 0.18
                    ' The totals row is drawn at the same y as this rule, just under it, and a
                    ' second rule closes it 0.18 lower.
                    .RenderDirectLine(0.8, y, 5, y)

                    ' The overall count uses plain ToString, unlike the per-venue counts, which go
                    ' through EditDouble.
                    vcnt = icnt.ToString
                    vamt = EditDouble(iamt)
                    vpay = EditDouble(ipay)
                    vavg = EditDouble(iavg)

                    .RenderDirectText(1.6, y, vamt, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(2.4, y, vpay, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(3.2, y, vcnt, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(4.0, y, vavg, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    y += 0.18
                    .RenderDirectLine(0.8, y, 5, y)

                End If

                .EndDoc()
            End With

            If NoPreview Then
                pd.Print(False)
            Else
                vp.Document = pd
                Me.Show()
            End If
            pd.Dispose()

        Catch ex As Exception
            ' Errors are shown with the exception text, and the document is disposed.
            ans = qa.Answer("||TRANSACTIONS VENUE||" & ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            pd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Prints a cash reconciliation for lid over sDt to eDt. When withlist is True it first lists
    ''' every transaction at 45 per page, then it prints a summary grid on a page of its own. With
    ''' withlist False only the summary is drawn.
    ''' </summary>
    Public Sub printCashReport(ByVal withlist As Boolean)

        Dim ip As Integer
        Dim y As Single
        Dim cnt As Integer
        Dim a As String
        Dim rat As Single
        Dim hbal As Double = 0
        Dim pin As Double = 0
        Dim cash As Double = 0
        Dim cin As Double = 0
        Dim cout As Double = 0
        Dim tot As Double = 0
        Dim hub As Double = 0
        Dim cdif As Double = 0
        Dim dt As Date
        Dim sd As Date
        Dim rbal As Double = 0
        ' rat is read before the Try, so a failure reading cy.org(odx) is not caught by this
        ' method's handler.
        rat = cy.org(odx).exx

        ' A new document is created before the Try; the single Dispose after the End Try covers
        ' both success and failure.
        pd = New C1PrintDocument

        Try
            ' Under Option Strict Off, sDt is converted to a Date here, and that value is the
            ' cut-off for pre-dated records.
            sd = sDt
            With pd
                .PageSettings.Landscape = True ' landscape ? printing
                .AutoDisposeRenderObjects = True
                .DefaultUnit = UnitTypeEnum.Inch
                ' Unlike the other reports, this one uses one-inch margins on all sides.
                .PageSettings.Margins.Left = 1
                .PageSettings.Margins.Right = 1
                .PageSettings.Margins.Top = 1
                .PageSettings.Margins.Bottom = 1

                .StartDoc()

                tx = wsd.GetCashReport(lid, sDt, eDt)

                ' Only exm is checked. An empty but successful result still prints the summary
                ' grid with all figures at zero.
                If tx.exm <> "success" Then             ' transactions not found?
                    .RenderDirectText(0.5, 2, "NO TRANSACTIONS RETURNED!", 8, f14b, Color.Black, AlignHorzEnum.Right)
                Else

                    Dim jx As Single
                    Dim s As String

                    jx = 0.5
                    For ip = 0 To tx.ntx - 1

                        ' Paging and y are only tracked when listing, while every record is still
                        ' read below for the tallies.
                        If withlist Then
                            cnt += 1
                            ' The 46th listed row starts a new page and resets cnt to 1, so the
                            ' header and column names repeat.
                            If cnt > 45 Then
                                .NewPage()
                                cnt = 1
                            End If

                            If cnt = 1 Then
                                '   print header 
                                ' 
                                s = "CASH REPORT" & " Dated: " & sDt & " - " & eDt
                                .RenderDirectText(0.5, 0.3, s, 8, f10b, Color.Black, AlignHorzEnum.Right)
                                s = TheHeader()
                                .RenderDirectText(0.5, 0.5, s, 8, f10b, Color.Black, AlignHorzEnum.Left)

                                '   print column header for listing
                                '
                                RenderXColNames(0.5, 0.7)
                            End If


                            ' Row y starts at 0.9 for the first row of a page. Row 45 sits at 44 ×
                            ' 0.15 + 0.9 = 7.5 inches.
                            y = (cnt - 1) * 0.15 + 0.9          ' next print line
                        End If


                        ' Each record is read whether or not it is listed, because the tallies
                        ' below need its x fields.
                        ReadTransaction(ip)

                        If withlist Then
                            ' ip is passed as the record number, so numbering runs through the
                            ' whole result from 0 and does not restart per page.
                            RenderTransaction(jx, y, pd, ip)
                        End If

                        ' xdat is converted to a Date implicitly. A string that cannot be read as
                        ' a date throws, and the Catch reports it with the current ip.
                        dt = xdat       ' get transaction date
                        ' Records dated before the start go only into the pre-dated refund and
                        ' payout tallies.
                        If dt < sd Then
                            hbal += xrfd
                            pin += xpay
                        Else
                            ' In range, a record counts as cash taken when its lid matches. It
                            ' counts as refund and payout when its ldx matches, and both can apply
                            ' to the same record.
                            If lid = xlid Then
                                cash += xamt
                            End If
                            If lid = xldx Then
                                cin += xrfd
                                cout += xpay
                            End If
                        End If

                    Next ip

                    ' The summary goes on its own page after a listing; without a listing it
                    ' shares the first page.
                    If withlist Then
                        .NewPage()
                    End If

                    jx = 2 : y = 3

                    s = "TRANSACTION SUMMARY" & " Dated: " & sDt & " - " & eDt
                    .RenderDirectText(jx, 2.6, s, 8, f12b, Color.Black, AlignHorzEnum.Left)
                    s = TheHeader()
                    .RenderDirectText(jx, 2.8, s, 8, f10b, Color.Black, AlignHorzEnum.Left)

                    '   underlines
                    For ip = 1 To 8
                        .RenderDirectLine(jx, ip * 0.4 + y, jx + 5, ip * 0.4 + y)
                    Next
                    .RenderDirectLine(jx, y + 0.4, jx, y + 3.2)
                    .RenderDirectLine(jx + 2, y + 0.4, jx + 2, y + 3.2)
                    .RenderDirectLine(jx + 3, y + 0.4, jx + 3, y + 3.2)
                    .RenderDirectLine(jx + 4, y + 0.4, jx + 4, y + 3.2)
                    .RenderDirectLine(jx + 5, y + 0.4, jx + 5, y + 3.2)

                    ' Labels are nudged 0.1 right and 0.3 down from the grid origin, to x 2.1 and
                    ' y 3.3.
                    jx = jx + 0.1 : y = y + 0.3

                    .RenderDirectText(jx + 2, y - 0.1, "Cash In", 1, f10b, Color.Black, AlignHorzEnum.Right)
                    .RenderDirectText(jx + 3, y - 0.1, "Cash Out ", 1, f10b, Color.Black, AlignHorzEnum.Right)
                    .RenderDirectText(jx, y + 0.2, "Pre Dated Refund ", 2, f10b, Color.Black, AlignHorzEnum.Left)
                    .RenderDirectText(jx, y + 0.6, "Pre Dated Payout ", 2, f10b, Color.Black, AlignHorzEnum.Left)
                    .RenderDirectText(jx, y + 1.0, "Bets struck      ", 2, f10b, Color.Black, AlignHorzEnum.Left)
                    .RenderDirectText(jx, y + 1.4, "Refunded         ", 2, f10b, Color.Black, AlignHorzEnum.Left)
                    .RenderDirectText(jx, y + 1.8, "Paid             ", 2, f10b, Color.Black, AlignHorzEnum.Left)
                    .RenderDirectText(jx, y + 2.2, "Totals           ", 2, f10b, Color.Black, AlignHorzEnum.Left)
                    .RenderDirectText(jx, y + 2.6, "Tax Held         ", 2, f10b, Color.Black, AlignHorzEnum.Left)

                    ' Values use x 1.9, so jx + 2 and jx + 3 place them in the Cash In and Cash
                    ' Out columns.
                    jx = jx - 0.2
                    a = EditDouble(hbal)
                    .RenderDirectText(jx + 3, y + 0.2, a, 1, f10b, Color.Black, AlignHorzEnum.Center)           ' pre dated refunds
                    a = EditDouble(pin)
                    .RenderDirectText(jx + 3, y + 0.6, a, 1, f10b, Color.Black, AlignHorzEnum.Center)           ' pre dated payouts
                    a = EditDouble(cash)
                    .RenderDirectText(jx + 2, y + 1.0, a, 1, f10b, Color.Black, AlignHorzEnum.Center)           ' bets struck
                    a = EditDouble(cin)
                    .RenderDirectText(jx + 3, y + 1.4, a, 1, f10b, Color.Black, AlignHorzEnum.Center)           ' refunded
                    a = EditDouble(cout)
                    .RenderDirectText(jx + 3, y + 1.8, a, 1, f10b, Color.Black, AlignHorzEnum.Center)           ' paid

                    ' Worked example: cash 1000, hbal 50, pin 100, cin 20, cout 300 and rat 0.9
                    ' give hub 470, rbal 470 × 0.1 = 47, and a difference of 1000 − 470 + 47 =
                    ' 577.
                    tot = cash
                    hub = hbal + pin + cin + cout
                    ' rbal is the share of the outgoing total not covered by rat. With rat 1 it is
                    ' zero, and with rat 0 it equals hub.
                    rbal = hub * (1 - rat)
                    cdif = tot - hub + rbal

                    a = EditDouble(tot)
                    .RenderDirectText(jx + 2, y + 2.2, a, 1, f10b, Color.Black, AlignHorzEnum.Center)           ' total cash in
                    a = EditDouble(hub)
                    .RenderDirectText(jx + 3, y + 2.2, a, 1, f10b, Color.Black, AlignHorzEnum.Center)           ' total cash out
                    a = EditDouble(rbal)
                    .RenderDirectText(jx + 2, y + 2.6, a, 1, f10b, Color.Black, AlignHorzEnum.Center)           ' tax held
                    a = "Cash Difference = " & EditDouble(cdif)
                    ' The difference line sits below the grid, at y 6.2, in a box wide enough for
                    ' the label and value.
                    .RenderDirectText(jx + 0.1, y + 2.9, a, 3.8, f10b, Color.Black, AlignHorzEnum.Left)           ' cash difference

                End If

                .EndDoc()
            End With

            If NoPreview Then
                ' In direct-print mode a missing or invalid printer skips printing without a
                ' message.
                If PrinterAvailable(pd) Then
                    pd.Print(False)
                End If
            Else
                vp.Document = pd
                Me.Show()
            End If

        Catch ex As Exception
            ' The message includes ip, the loop index reached when the error occurred, which helps
            ' identify a failing record.
            ans = qa.Answer("CASH REPORT " & ex.Message & ip, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
        End Try

        ' Dispose runs after the Try in both paths, so it must stay outside the handler to avoid
        ' running twice.
        pd.Dispose()

    End Sub

    ''' <summary>
    ''' Prints a portrait day report from GetDayReport in four blocks: a bet and pay grid by state,
    ''' then per-sport, per-tote-pool and per-track rows of amount, payout, count and average bet.
    ''' Values print with plain ToString rather than EditDouble.
    ''' </summary>
    Public Sub printDayReport()


        Dim e As String
        Dim gx As Integer
        Dim ix As Single = 0
        Dim y As Single = 0
        Dim ds As wsSOLVARA.DayReport

        Try
            ' Here the document is created inside the Try, so the Catch disposes whatever was
            ' assigned.
            pd = New C1PrintDocument

            With pd
                .PageSettings.Landscape = False ' landscape ? printing
                .AutoDisposeRenderObjects = True
                .DefaultUnit = UnitTypeEnum.Inch
                .PageSettings.Margins.Left = 0
                .PageSettings.Margins.Right = 0
                .PageSettings.Margins.Top = 0
                .PageSettings.Margins.Bottom = 0

                .StartDoc()

                e = TheHeader()
                ' The company header and the "DAY REPORT" label share x 0.8. The header is
                ' centered in a 1-inch box and the label is right-aligned in an 8-inch box ending
                ' near x 8.8.
                .RenderDirectText(0.8, 0.5, e, 1, f8r, Color.Black, AlignHorzEnum.Center)
                .RenderDirectText(0.8, 0.5, "DAY REPORT", 8, f8r, Color.Black, AlignHorzEnum.Right)
                .RenderDirectText(5.0, 0.5, sDt & "-" & eDt, 2, f8r, Color.Black, AlignHorzEnum.Center)

                ' The header lines print before the query, so they appear even when the result is
                ' a failure message.
                ds = wsd.GetDayReport(lid, org, grp, sDt, eDt, InLocale)
                If ds.exm <> "success" Then
                    .RenderDirectText(1, 2, "NO TRANSACTIONS RETURNED!", 2, f14b, Color.Black, AlignHorzEnum.Right)
                Else

                    y = 0.85
                    .RenderDirectText(0.8, y, "BET/PAY", 1, f10b, Color.Black, AlignHorzEnum.Left)
                    y += 0.16
                    .RenderDirectLine(0.8, y, 7.7, y)
                    y = y + 0.02
                    .RenderDirectText(1.8, y, "Active", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(3.7, y, "Resolved", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(5.7, y, "Settled", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(6.7, y, "Total", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    y += 0.15
                    .RenderDirectLine(0.8, y, 7.7, y)

                    y += 0.05
                    .RenderDirectText(0.8, y, "Amount", 1, f8r, Color.Black, AlignHorzEnum.Left)
                    y += 0.2
                    .RenderDirectText(0.8, y, "Payout", 1, f8r, Color.Black, AlignHorzEnum.Left)
                    y += 0.2
                    .RenderDirectText(0.8, y, "Count", 1, f8r, Color.Black, AlignHorzEnum.Left)

                    ' Steps back to the Amount row. y runs 1.23, 1.43, 1.63 for the row labels,
                    ' and the 0.4 step returns it to 1.23 so the values line up with them.
                    y += -0.4
                    .RenderDirectText(1.8, y, ds.amtA.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(3.7, y, ds.amtR.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(5.7, y, ds.amtS.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(6.7, y, ds.amtT.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    y += 0.2
                    .RenderDirectText(1.8, y, ds.payA.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(3.7, y, ds.payR.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(5.7, y, ds.payS.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(6.7, y, ds.payT.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    y += 0.2
                    .RenderDirectText(1.8, y, ds.cntA.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(3.7, y, ds.cntR.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(5.7, y, ds.cntS.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(6.7, y, ds.cntT.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)

                    y += 0.15
                    .RenderDirectLine(0.8, y, 7.7, y)

                    ' The sport block starts at a fixed 2.0 inches, not from the cursor, which
                    ' ends at 1.78 after the grid rule.
                    y = 2.0
                    .RenderDirectText(0.8, y, "SPORT", 1, f10b, Color.Black, AlignHorzEnum.Left)
                    y += 0.16
                    .RenderDirectLine(0.8, y, 7.7, y)
                    y = y + 0.02
                    .RenderDirectText(0.8, y, "SPT", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(1.8, y, "Sport", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(3.7, y, "Amount", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(4.7, y, "Payout", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(5.7, y, "Count", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(6.7, y, "Avg.Bet", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    y += 0.15
                    .RenderDirectLine(0.8, y, 7.7, y)
                    ' Sport rows begin 0.15 below the rule because y is not stepped back first,
                    ' unlike the tote and track blocks.
                    For gx = 0 To ds.cspt - 1
                        y += 0.15

                        e = ds.spt(gx).spt
                        ' The code column shows the raw sport code, and the name column shows
                        ' GetSport's result for it.
                        e = GetSport(e)
                        .RenderDirectText(0.8, y, ds.spt(gx).spt, 1, f8b, Color.Black, AlignHorzEnum.Center)
                        .RenderDirectText(1.8, y, e, 1, f8r, Color.Black, AlignHorzEnum.Center)
                        .RenderDirectText(3.7, y, ds.spt(gx).amt.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                        .RenderDirectText(4.7, y, ds.spt(gx).pay.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                        .RenderDirectText(5.7, y, ds.spt(gx).cnt.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                        .RenderDirectText(6.7, y, ds.spt(gx).avg.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    Next

                    y += 0.18
                    .RenderDirectLine(0.8, y, 7.7, y)

                    y += 0.2
                    .RenderDirectText(0.8, y, "TOTE POOLS", 1, f10b, Color.Black, AlignHorzEnum.Left)
                    y += 0.16
                    .RenderDirectLine(0.8, y, 7.7, y)
                    y = y + 0.02
                    .RenderDirectText(0.8, y, "TPS", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(1.8, y, "Pool", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(3.7, y, "Amount", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(4.7, y, "Payout", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(5.7, y, "Count", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(6.7, y, "Avg.Bet", 1, f8r, Color.Black, AlignHorzEnum.Center)

                    y += 0.15
                    .RenderDirectLine(0.8, y, 7.7, y)
                    ' Stepping back 0.15 means the loop's first increment puts the first pool row
                    ' at the rule's own y, just under the rule.
                    y += -0.15

                    For gx = 0 To ds.ctps - 1
                        y += 0.15
                        ' Tote pools have no name lookup, so the code fills both the code and name
                        ' columns.
                        e = ds.tps(gx).tps
                        .RenderDirectText(0.8, y, ds.tps(gx).tps, 1, f8b, Color.Black, AlignHorzEnum.Center)
                        .RenderDirectText(1.8, y, e, 1, f8r, Color.Black, AlignHorzEnum.Center)
                        .RenderDirectText(3.7, y, ds.tps(gx).amt.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                        .RenderDirectText(4.7, y, ds.tps(gx).pay.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                        .RenderDirectText(5.7, y, ds.tps(gx).cnt.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                        .RenderDirectText(6.7, y, ds.tps(gx).avg.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    Next
                    y += 0.18
                    .RenderDirectLine(0.8, y, 7.7, y)

                    y += 0.2
                    .RenderDirectText(0.8, y, "RACETRACKS", 1, f10b, Color.Black, AlignHorzEnum.Left)
                    y += 0.16
                    .RenderDirectLine(0.8, y, 7.7, y)
                    y = y + 0.02
                    .RenderDirectText(0.8, y, "TID", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(1.8, y, "Track", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(3.7, y, "Amount", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(4.7, y, "Payout", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(5.7, y, "Count", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(6.7, y, "Avg.Bet", 1, f8r, Color.Black, AlignHorzEnum.Center)

                    y += 0.15
                    .RenderDirectLine(0.8, y, 7.7, y)
                    ' Same step-back as the tote block, so the first track row sits at the rule's
                    ' y.
                    y += -0.15
                    For gx = 0 To ds.ctid - 1
                        y += 0.15
                        e = ds.tid(gx).tid
                        ' TrackName supplies the readable name shown beside each track id.
                        e = TrackName(e)
                        .RenderDirectText(0.8, y, ds.tid(gx).tid, 1, f8b, Color.Black, AlignHorzEnum.Center)
                        .RenderDirectText(1.8, y, e, 1, f8r, Color.Black, AlignHorzEnum.Center)
                        .RenderDirectText(3.7, y, ds.tid(gx).amt.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                        .RenderDirectText(4.7, y, ds.tid(gx).pay.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                        .RenderDirectText(5.7, y, ds.tid(gx).cnt.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                        .RenderDirectText(6.7, y, ds.tid(gx).avg.ToString, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    Next
                    y += 0.18
                    .RenderDirectLine(0.8, y, 7.7, y)
                End If
                .EndDoc()
            End With
            If NoPreview Then
                pd.Print(False)
            Else
                vp.Document = pd
                Me.Show()
            End If
            pd.Dispose()

        Catch ex As Exception
            ' Errors are reported under a distribution-report title with the exception text.
            ans = qa.Answer("TRANSACTION DISTRIBUTION REPORT " & ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            pd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Prints a portrait summary of count, amount, payout and average bet per date from
    ''' GetDateSummary, with totals taken from the summary itself. It follows the same layout and
    ''' success check as printTransactionVenue.
    ''' </summary>
    Public Sub printTransactionDate()
        Try

            Dim dat As String
            Dim avg, amt, pay As Double
            Dim cnt As Integer
            Dim vdx As Integer
            Dim vves As wsSOLVARA.DateSummary

            pd = New C1PrintDocument

            With pd

                .PageSettings.Landscape = False ' landscape ? printing
                .AutoDisposeRenderObjects = True
                .DefaultUnit = UnitTypeEnum.Inch
                .PageSettings.Margins.Left = 0
                .PageSettings.Margins.Right = 0
                .PageSettings.Margins.Top = 0
                .PageSettings.Margins.Bottom = 0

                .StartDoc()


                ' get Date summary

                vves = wsd.GetDateSummary(org, grp, sDt, eDt, InLocale)

                '
                Dim icnt As Integer        ' totals
                Dim iamt, ipay, iavg As Double

                ' Totals are copied before the success check, as in the venue summary.
                icnt = vves.cnt
                iamt = vves.amt
                ipay = vves.pay
                iavg = vves.avg

                '   print header 
                '
                Dim s As String
                s = "TRANSACTION DATE SUMMARY" & " Dated: " & sDt & " - " & eDt
                .RenderDirectText(0.8, 0.5, s, 8, f10b, Color.Black, AlignHorzEnum.Left)
                s = TheHeader()
                .RenderDirectText(0.8, 0.7, s, 8, f10b, Color.Black, AlignHorzEnum.Left)


                If vves.exm <> "success" Then
                    .RenderDirectText(0.8, 2, "NO TRANSACTIONS RETURNED!", 8, f14b, Color.Black, AlignHorzEnum.Left)
                Else
                    Dim y As Single
                    Dim vcnt, vamt, vpay, vavg As String

                    '   print column header for date listing
                    '
                    y = 1
                    .RenderDirectLine(0.8, y, 5, y)
                    y += 0.02
                    .RenderDirectText(0.8, y, "Venue", 1, f8r, Color.Black, AlignHorzEnum.Left)
                    .RenderDirectText(1.6, y, "Amount", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(2.4, y, "Payout", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(3.2, y, "Count", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(4.0, y, "Avg.Bet", 1, f8r, Color.Black, AlignHorzEnum.Center)
                    y += 0.15
                    .RenderDirectLine(0.8, y, 5, y)

                    ' Entries are read zero-based, from trx(0) through trx(nvn − 1), one line
                    ' each.
                    For vdx = 0 To vves.nvn - 1
                        y += 0.15                   '  next line
                        dat = vves.trx(vdx).dat       ' dates
                        cnt = vves.trx(vdx).cnt       ' count
                        amt = vves.trx(vdx).amt       ' amounts
                        pay = vves.trx(vdx).pay
                        avg = vves.trx(vdx).avg

                        vcnt = EditDouble(cnt)
                        vamt = EditDouble(amt)
                        vpay = EditDouble(pay)
                        vavg = EditDouble(avg)

                        ' The first column holds each entry's dat value under the column header
                        ' drawn above.
                        .RenderDirectText(0.8, y, dat, 1, f8b, Color.Black, AlignHorzEnum.Left)                                   ' Dates
                        .RenderDirectText(1.6, y, vamt, 1, f8b, Color.Black, AlignHorzEnum.Center)     ' amount
                        .RenderDirectText(2.4, y, vpay, 1, f8b, Color.Black, AlignHorzEnum.Center)        ' payout
                        .RenderDirectText(3.2, y, vcnt, 1, f8b, Color.Black, AlignHorzEnum.Center)      ' count
                        .RenderDirectText(4.0, y, vavg, 1, f8b, Color.Black, AlignHorzEnum.Center)   ' average bet
                    Next vdx

                    y += 0.18
                    .RenderDirectLine(0.8, y, 5, y)

                    ' The total count uses ToString, while the per-date counts go through
                    ' EditDouble.
                    vcnt = icnt.ToString
                    vamt = EditDouble(iamt)
                    vpay = EditDouble(ipay)
                    vavg = EditDouble(iavg)

                    .RenderDirectText(1.6, y, vamt, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(2.4, y, vpay, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(3.2, y, vcnt, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    .RenderDirectText(4.0, y, vavg, 1, f8b, Color.Black, AlignHorzEnum.Center)
                    y += 0.18
                    .RenderDirectLine(0.8, y, 5, y)
                End If
                .EndDoc()
            End With
            If NoPreview Then
                pd.Print(False)
            Else
                vp.Document = pd
                Me.Show()
            End If
            pd.Dispose()

        Catch ex As Exception
            ' Errors are shown with the exception text, and the document is disposed.
            ans = qa.Answer("||TRANSACTIONS DATE||" & ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            pd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Builds the company line as cmy followed by ":org", ":grp" and ":ven" for each non-empty
    ''' part, then a space and either exc or "$US". For example, cmy "A", org "B", grp empty, ven
    ''' "C" and InLocale False give "A:B:C $US".
    ''' </summary>
    Private Function TheHeader() As String
        Dim a As String
        a = cmy
        ' In VB string comparison Nothing equals "", so a Nothing part is skipped just like an
        ' empty one.
        If org <> "" Then
            a = a & ":" & org
        End If
        If grp <> "" Then
            a = a & ":" & grp
        End If
        If ven <> "" Then
            a = a & ":" & ven
        End If
        ' The currency suffix follows InLocale, the same switch ReadTransaction uses to decide
        ' whether amounts are converted.
        If InLocale Then
            a = a & " " & exc
        Else
            a = a & " " & "$US"
        End If
        Return a
    End Function

    ''' <summary>
    ''' Copies record i of tx into the x fields, converts the money fields when InLocale is False,
    ''' and formats the z display strings. i must lie within 0 to tx.ntx − 1 of the current tx.
    ''' </summary>
    Public Sub ReadTransaction(ByVal i As Integer)
        xcmy = tx.trx(i).cmy
        xorg = tx.trx(i).org
        xgrp = tx.trx(i).grp
        xlid = tx.trx(i).lid
        xven = tx.trx(i).ven
        xtid = tx.trx(i).tid
        xtrk = tx.trx(i).trk
        xser = tx.trx(i).ser
        xdat = tx.trx(i).dat
        xbtm = tx.trx(i).btm
        xsig = tx.trx(i).sig
        xrac = tx.trx(i).rac
        xexr = tx.trx(i).exr
        xdol = tx.trx(i).dol
        xtps = tx.trx(i).tps
        xtxt = tx.trx(i).txt
        xamt = tx.trx(i).amt
        xpay = tx.trx(i).pay
        xrfd = tx.trx(i).rfd
        ' VB treats a Nothing string as equal to "", so both a missing and an empty cash date
        ' print as "---".
        If tx.trx(i).cdt <> Nothing Then
            xcdt = tx.trx(i).cdt
        Else
            xcdt = "---"
        End If
        ' The same rule applies to the cash time: empty or Nothing becomes "---".
        If tx.trx(i).ctm <> Nothing Then
            xctm = tx.trx(i).ctm
        Else
            xctm = "---"
        End If
        xsts = tx.trx(i).sts
        xflg = tx.trx(i).flg
        xspt = tx.trx(i).spt
        xldx = tx.trx(i).ldx
        xvns = tx.trx(i).vns

        ' Dollars, amount, payout and refund are multiplied by the record's own rate. For example,
        ' an amount of 20 at rate 1.5 becomes 30. The conversion happens here, so callers that sum
        ' xamt get converted totals.
        If Not InLocale Then              ' $US ? do exchange
            xdol *= xexr
            xamt *= xexr
            xpay *= xexr
            xrfd *= xexr
        End If

        ' Formatting runs after the conversion, so the printed strings match the values callers
        ' add up.
        zdol = EditDouble(xdol)                                     ' dollars
        zamt = EditDouble(xamt)                                     ' amount
        zpay = EditDouble(xpay)          ' payout
        zrfd = EditDouble(xrfd)          '  refund
        zexr = EditDouble(xexr)            ' exchange
        zlid = xlid.ToString       ' source
        zldx = xldx.ToString      ' dest
        zrac = xrac.ToString        ' race number
    End Sub

    ''' <summary>
    ''' Draws one transaction row at ix, iy on the given document from the fields ReadTransaction
    ''' last filled, with ic shown in the last column. It rewrites xtrk and xtxt in place, so
    ''' calling it twice on one record applies both rewrites to already-changed text.
    ''' </summary>
    Public Sub RenderTransaction(ByVal ix As Single, ByVal iy As Single, ByVal pd As C1.C1PrintDocument.C1PrintDocument, ByVal ic As Integer)
        ' Cuts the track name before "(" and also drops the character just before it. For example,
        ' "Ascot (GB)" has "(" at 6 and becomes "Ascot".
        Dim paren As Integer = xtrk.IndexOf("(")
        If paren >= 0 Then
            xtrk = xtrk.Substring(0, paren - 1)          ' compress track name
        End If

        With pd

            .RenderDirectText(ix, iy, xtid, 0.3, f8r, Color.Black, AlignHorzEnum.Left) ' event id
            ' Track names longer than 12 characters drop to the 6-point font so they fit the
            ' 0.8-inch box.
            If xtrk.Length > 12 Then
                .RenderDirectText(ix + 0.3, iy, xtrk, 0.8, f6r, Color.Black, AlignHorzEnum.Left) ' track id
            Else : .RenderDirectText(ix + 0.3, iy, xtrk, 0.8, f8r, Color.Black, AlignHorzEnum.Left) ' track id

            End If
            .RenderDirectText(ix + 1.02, iy, xdat, 0.8, f8r, Color.Black, AlignHorzEnum.Left) ' date
            .RenderDirectText(ix + 1.63, iy, xser, 1.6, f8r, Color.Black, AlignHorzEnum.Left) ' series
            .RenderDirectText(ix + 2.71, iy, zrac, 0.3, f8r, Color.Black, AlignHorzEnum.Center) ' race number
            .RenderDirectText(ix + 2.91, iy, zexr, 0.5, f7r, Color.Black, AlignHorzEnum.Center) ' exchange rate
            .RenderDirectText(ix + 3.34, iy, zdol, 0.4, f8r, Color.Black, AlignHorzEnum.Center) ' dollars
            .RenderDirectText(ix + 3.73, iy, xtps, 0.3, f8r, Color.Black, AlignHorzEnum.Center) ' tote pool
            ' Every ",WT," in the bet text is replaced by "/" before the length is measured.
            xtxt = Replace(xtxt, ",WT,", "/")
            Dim txtLen As Integer = Len(xtxt)
            ' The font shrinks with text length: over 34 characters uses f5r, 29–34 uses f6r,
            ' 23–28 uses f7r, and the rest f8r. A 30-character text therefore prints in f6r.
            If txtLen > 34 Then
                .RenderDirectText(ix + 4.13, iy, xtxt, 2, f5r, Color.Black, AlignHorzEnum.Left) ' text
            ElseIf txtLen > 28 Then
                .RenderDirectText(ix + 4.1, iy, xtxt, 2, f6r, Color.Black, AlignHorzEnum.Left) ' text
            ElseIf txtLen > 22 Then
                .RenderDirectText(ix + 4.1, iy, xtxt, 2, f7r, Color.Black, AlignHorzEnum.Left) ' text

            Else
                .RenderDirectText(ix + 4.1, iy, xtxt, 2, f8r, Color.Black, AlignHorzEnum.Left) ' text
            End If
            .RenderDirectText(ix + 5.2, iy, zamt, 0.5, f8r, Color.Black, AlignHorzEnum.Center) ' amount 
            .RenderDirectText(ix + 5.8, iy, zpay, 0.5, f8r, Color.Black, AlignHorzEnum.Center) ' payout
            .RenderDirectText(ix + 6.2, iy, zrfd, 0.5, f8r, Color.Black, AlignHorzEnum.Center) ' Refund
            .RenderDirectText(ix + 6.6, iy, xcdt, 0.8, f8r, Color.Black, AlignHorzEnum.Center) ' cash date
            .RenderDirectText(ix + 7.3, iy, xctm, 0.6, f8r, Color.Black, AlignHorzEnum.Center) ' cash time
            .RenderDirectText(ix + 8.0, iy, xsts, 0.5, f8r, Color.Black, AlignHorzEnum.Left) ' status
            ' xflg is an Integer passed where text is expected; Option Strict Off converts it.
            .RenderDirectText(ix + 8.5, iy, xflg, 0.2, f8r, Color.Black, AlignHorzEnum.Left) ' rcm flag
            .RenderDirectText(ix + 8.6, iy, xspt, 0.2, f8r, Color.Black, AlignHorzEnum.Left) ' sport
            .RenderDirectText(ix + 8.8, iy, xven, 1.4, f7r, Color.Black, AlignHorzEnum.Left) ' venue
            .RenderDirectText(ix + 9.4, iy, xvns, 1.4, f7r, Color.Black, AlignHorzEnum.Left) ' venue
            .RenderDirectText(ix + 9.8, iy, ic.ToString, 0.3, f8r, Color.Black, AlignHorzEnum.Center) ' record number

        End With

    End Sub

    ''' <summary>
    ''' Draws the column titles for the transaction listings on the pd field at ix, iy, with x
    ''' offsets close to those RenderTransaction uses for its cells.
    ''' </summary>
    Public Sub RenderXColNames(ByVal ix As Single, ByVal iy As Single)
        With pd
            ' The top rule always spans x 0.5 to 10.5 whatever ix is, while the underline below
            ' runs from ix to ix + 10. The two match when ix is 0.5.
            .RenderDirectLine(0.5, iy, 10.5, iy)
            iy += 0.02
            .RenderDirectText(ix + 0.1, iy, "TID", 10800, f6r, Color.Black, AlignHorzEnum.Left)         ' event id
            .RenderDirectText(ix + 0.3, iy, "TRACK", 0.8, f6r, Color.Black, AlignHorzEnum.Left)          ' track id
            .RenderDirectText(ix + 1.1, iy, "DATE", 0.6, f6r, Color.Black, AlignHorzEnum.Left)           ' Date
            .RenderDirectText(ix + 1.9, iy, "SER", 1.0, f6r, Color.Black, AlignHorzEnum.Left)            ' series
            .RenderDirectText(ix + 2.8, iy, "RAC", 0.3, f6r, Color.Black, AlignHorzEnum.Center)            ' race number
            .RenderDirectText(ix + 3.08, iy, "EXR", 0.3, f6r, Color.Black, AlignHorzEnum.Center)        ' Exchange rate
            .RenderDirectText(ix + 3.3, iy, "UNT", 0.4, f6r, Color.Black, AlignHorzEnum.Center)         ' dollars
            .RenderDirectText(ix + 3.7, iy, "TPS", 0.3, f6r, Color.Black, AlignHorzEnum.Center)         ' tote pool
            .RenderDirectText(ix + 4.1, iy, "PST", 1.4, f6r, Color.Black, AlignHorzEnum.Right)         ' bet information
            .RenderDirectText(ix + 5.2, iy, "AMT", 0.5, f6r, Color.Black, AlignHorzEnum.Center)         ' amount
            .RenderDirectText(ix + 5.8, iy, "PAY", 0.5, f6r, Color.Black, AlignHorzEnum.Center)         ' Payout
            .RenderDirectText(ix + 6.2, iy, "RFD", 0.5, f6r, Color.Black, AlignHorzEnum.Center)         ' Refund
            .RenderDirectText(ix + 6.5, iy, "CDT", 0.8, f6r, Color.Black, AlignHorzEnum.Center)         ' cash date
            .RenderDirectText(ix + 7.3, iy, "CTM", 0.6, f6r, Color.Black, AlignHorzEnum.Center)         ' cash time
            .RenderDirectText(ix + 8.0, iy, "STS", 0.5, f6r, Color.Black, AlignHorzEnum.Left)            ' status
            .RenderDirectText(ix + 8.4, iy, "FLG", 0.3, f6r, Color.Black, AlignHorzEnum.Left)            ' flag
            .RenderDirectText(ix + 8.6, iy, "SPT", 0.3, f6r, Color.Black, AlignHorzEnum.Left)            ' sport
            .RenderDirectText(ix + 8.8, iy, "VEN", 0.4, f6r, Color.Black, AlignHorzEnum.Left)            ' venue
            .RenderDirectText(ix + 9.4, iy, "VNS", 0.4, f6r, Color.Black, AlignHorzEnum.Left)            ' venue
            .RenderDirectText(ix + 9.8, iy, "   ", 0.3, f6r, Color.Black, AlignHorzEnum.Center)       ' record number
            iy += 0.1
            .RenderDirectLine(ix, iy, ix + 10, iy)                                    ' underline

        End With
    End Sub

    ''' <summary>
    ''' Returns the IsValid flag of the document's printer settings, which reports whether the
    ''' configured printer exists. The direct-print paths in printTransactions and printCashReport
    ''' use it to skip printing.
    ''' </summary>
    Private Function PrinterAvailable(ByVal pd As C1.C1PrintDocument.C1PrintDocument) As Boolean
        If pd.PageSettings.PrinterSettings.IsValid Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Hides the form instead of closing it, so the same instance can be shown again by the next
    ''' print call.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Prints the previewed document only when the preview's printer settings are valid; otherwise
    ''' it tells the user no printer is available.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        If vp.PageSettings.PrinterSettings.IsValid Then
            vp.Print(False, 1, 1)
        Else
            qa.Answer("|||PRINTER||NOT AVAILABLE!", Qax.Presets.onlyOK, "", 0, 0, 408, 496)
        End If

    End Sub

    ''' <summary>
    ''' The trackbar value is read as a percentage. For example, 150 gives a zoom factor of 1.5 in
    ''' the preview pane.
    ''' </summary>
    Private Sub tBar_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles tBar.Scroll
        vp.PreviewPane.ZoomFactor = CSng(tBar.Value / 100)
    End Sub

End Class
