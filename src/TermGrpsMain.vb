''' <summary>
''' The main form: picks the organisation, group, venue, dates and options, sets the globals the
''' reports read from them, and runs each report or the race result.
''' </summary>
Public Class TermGrpsMain

    ''' <summary>
    ''' One print object and one result form serve every click, so res keeps its state between
    ''' results and is shown again for each one.
    ''' </summary>
    Private prt As New TermGrpsPrint
    Private res As New TermResult

    ''' <summary>
    ''' cy is filled by Main in TermGrpsModule before this form runs. Choosing index 0 raises
    ''' cboOrg's SelectedIndexChanged, which fills the groups and then the venues, so every picker
    ''' is filled once loading ends.
    ''' </summary>
    Private Sub TermGrpsMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Text = "TERMGRPS " & cmy
        For Each o As wsSOLVARA.orginfo In cy.org
            cboOrg.Items.Add(o.org)
        Next
        If cboOrg.Items.Count > 0 Then cboOrg.SelectedIndex = 0
    End Sub

    Private Sub cboOrg_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboOrg.SelectedIndexChanged
        ' Groups are rebuilt for the chosen organisation, and choosing group 0 then refills the
        ' venues in turn.
        cboGrp.Items.Clear()
        For Each g As wsSOLVARA.grpinfo In cy.org(cboOrg.SelectedIndex).grp
            cboGrp.Items.Add(g.grp)
        Next
        If cboGrp.Items.Count > 0 Then cboGrp.SelectedIndex = 0
    End Sub

    Private Sub cboGrp_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboGrp.SelectedIndexChanged
        cboVen.Items.Clear()
        ' "ALL VENUES" takes index 0, so venue v sits at index v + 1, and SetGlobals subtracts 1
        ' to get back to v.
        cboVen.Items.Add("ALL VENUES")
        Dim g As wsSOLVARA.grpinfo = cy.org(cboOrg.SelectedIndex).grp(cboGrp.SelectedIndex)
        ' The loop trusts nvn to be the count of g.ven.
        For v As Integer = 0 To g.nvn - 1
            cboVen.Items.Add(g.ven(v).ven)
        Next
        cboVen.SelectedIndex = 0
    End Sub

    ''' <summary>Sets the globals the reports read from the pickers.</summary>
    Private Sub SetGlobals()
        odx = cboOrg.SelectedIndex
        gdx = cboGrp.SelectedIndex
        org = cy.org(odx).org
        grp = cy.org(odx).grp(gdx).grp
        ' Example: the third venue in the list is index 3, so ven(2) is read; index 0 gives ven ""
        ' and lid 0, which the requests treat as every venue.
        If cboVen.SelectedIndex > 0 Then
            ven = cy.org(odx).grp(gdx).ven(cboVen.SelectedIndex - 1).ven
            lid = cy.org(odx).grp(gdx).ven(cboVen.SelectedIndex - 1).lid
        Else
            ven = ""
            lid = 0
        End If
        sDt = dtpStart.Value.ToString("yyyy-MM-dd")
        eDt = dtpEnd.Value.ToString("yyyy-MM-dd")
        InLocale = chkLocale.Checked
        NoPreview = chkNoPreview.Checked
    End Sub

    Private Sub btnVenueList_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVenueList.Click
        ' Every report reads the module globals rather than the pickers, so SetGlobals must run
        ' before each print call.
        SetGlobals()
        prt.printVenueList()
    End Sub

    Private Sub btnTransactions_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTransactions.Click
        SetGlobals()
        prt.printTransactions()
    End Sub

    Private Sub btnVenueSummary_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVenueSummary.Click
        SetGlobals()
        prt.printTransactionVenue()
    End Sub

    Private Sub btnDateSummary_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDateSummary.Click
        SetGlobals()
        prt.printTransactionDate()
    End Sub

    Private Sub btnCashReport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCashReport.Click
        SetGlobals()
        prt.printCashReport(False)
    End Sub

    Private Sub btnCashList_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCashList.Click
        SetGlobals()
        prt.printCashReport(True)
    End Sub

    Private Sub btnDayReport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDayReport.Click
        SetGlobals()
        prt.printDayReport()
    End Sub

    Private Sub btnResult_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnResult.Click
        SetGlobals()
        Try
            ' The race is looked up on the start date alone, and the end date plays no part. CInt
            ' rounds the picker's decimal value to an Integer.
            Dim rs As wsSOLVARA.RaceResult = wsd.GetRaceResult(txtTid.Text, sDt, CInt(nudRace.Value))
            ' Any exm other than "success" is shown as the message, and a failed call reaches the
            ' Catch with the same layout. In "||RESULT||" each "|" starts a new line in qes, so
            ' RESULT stands on its own line above the text.
            If rs.exm = "success" Then
                res.DisplayAresult(rs)
                res.Show()
            Else
                ans = qa.Answer("||RESULT||" & rs.exm, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            End If
        Catch ex As Exception
            ans = qa.Answer("||RESULT||" & ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
        End Try
    End Sub

End Class
