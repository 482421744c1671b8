<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TermGrpsMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.labOrg = New System.Windows.Forms.Label()
        Me.cboOrg = New System.Windows.Forms.ComboBox()
        Me.labGrp = New System.Windows.Forms.Label()
        Me.cboGrp = New System.Windows.Forms.ComboBox()
        Me.labVen = New System.Windows.Forms.Label()
        Me.cboVen = New System.Windows.Forms.ComboBox()
        Me.labDates = New System.Windows.Forms.Label()
        Me.dtpStart = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnd = New System.Windows.Forms.DateTimePicker()
        Me.chkLocale = New System.Windows.Forms.CheckBox()
        Me.chkNoPreview = New System.Windows.Forms.CheckBox()
        Me.btnVenueList = New System.Windows.Forms.Button()
        Me.btnTransactions = New System.Windows.Forms.Button()
        Me.btnVenueSummary = New System.Windows.Forms.Button()
        Me.btnDateSummary = New System.Windows.Forms.Button()
        Me.btnCashReport = New System.Windows.Forms.Button()
        Me.btnCashList = New System.Windows.Forms.Button()
        Me.btnDayReport = New System.Windows.Forms.Button()
        Me.labTrack = New System.Windows.Forms.Label()
        Me.txtTid = New System.Windows.Forms.TextBox()
        Me.nudRace = New System.Windows.Forms.NumericUpDown()
        Me.btnResult = New System.Windows.Forms.Button()
        CType(Me.nudRace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'labOrg
        '
        Me.labOrg.Location = New System.Drawing.Point(12, 12)
        Me.labOrg.Name = "labOrg"
        Me.labOrg.Size = New System.Drawing.Size(100, 21)
        Me.labOrg.Text = "ORGANISATION"
        '
        'cboOrg
        '
        Me.cboOrg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOrg.Location = New System.Drawing.Point(118, 12)
        Me.cboOrg.Name = "cboOrg"
        Me.cboOrg.Size = New System.Drawing.Size(200, 21)
        Me.cboOrg.TabIndex = 0
        '
        'labGrp
        '
        Me.labGrp.Location = New System.Drawing.Point(12, 40)
        Me.labGrp.Name = "labGrp"
        Me.labGrp.Size = New System.Drawing.Size(100, 21)
        Me.labGrp.Text = "GROUP"
        '
        'cboGrp
        '
        Me.cboGrp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGrp.Location = New System.Drawing.Point(118, 40)
        Me.cboGrp.Name = "cboGrp"
        Me.cboGrp.Size = New System.Drawing.Size(200, 21)
        Me.cboGrp.TabIndex = 1
        '
        'labVen
        '
        Me.labVen.Location = New System.Drawing.Point(12, 68)
        Me.labVen.Name = "labVen"
        Me.labVen.Size = New System.Drawing.Size(100, 21)
        Me.labVen.Text = "VENUE"
        '
        'cboVen
        '
        Me.cboVen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVen.Location = New System.Drawing.Point(118, 68)
        Me.cboVen.Name = "cboVen"
        Me.cboVen.Size = New System.Drawing.Size(200, 21)
        Me.cboVen.TabIndex = 2
        '
        'labDates
        '
        Me.labDates.Location = New System.Drawing.Point(12, 96)
        Me.labDates.Name = "labDates"
        Me.labDates.Size = New System.Drawing.Size(100, 21)
        Me.labDates.Text = "DATES"
        '
        'dtpStart
        '
        Me.dtpStart.CustomFormat = "yyyy-MM-dd"
        Me.dtpStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart.Location = New System.Drawing.Point(118, 96)
        Me.dtpStart.Name = "dtpStart"
        Me.dtpStart.Size = New System.Drawing.Size(97, 21)
        Me.dtpStart.TabIndex = 3
        '
        'dtpEnd
        '
        Me.dtpEnd.CustomFormat = "yyyy-MM-dd"
        Me.dtpEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnd.Location = New System.Drawing.Point(221, 96)
        Me.dtpEnd.Name = "dtpEnd"
        Me.dtpEnd.Size = New System.Drawing.Size(97, 21)
        Me.dtpEnd.TabIndex = 4
        '
        'chkLocale
        '
        Me.chkLocale.Location = New System.Drawing.Point(118, 124)
        Me.chkLocale.Name = "chkLocale"
        Me.chkLocale.Size = New System.Drawing.Size(200, 21)
        Me.chkLocale.TabIndex = 5
        Me.chkLocale.Text = "LOCAL CURRENCY"
        '
        'chkNoPreview
        '
        Me.chkNoPreview.Location = New System.Drawing.Point(118, 148)
        Me.chkNoPreview.Name = "chkNoPreview"
        Me.chkNoPreview.Size = New System.Drawing.Size(200, 21)
        Me.chkNoPreview.TabIndex = 6
        Me.chkNoPreview.Text = "NO PREVIEW"
        '
        'btnVenueList
        '
        Me.btnVenueList.Location = New System.Drawing.Point(12, 180)
        Me.btnVenueList.Name = "btnVenueList"
        Me.btnVenueList.Size = New System.Drawing.Size(150, 28)
        Me.btnVenueList.TabIndex = 7
        Me.btnVenueList.Text = "VENUE LIST"
        '
        'btnTransactions
        '
        Me.btnTransactions.Location = New System.Drawing.Point(168, 180)
        Me.btnTransactions.Name = "btnTransactions"
        Me.btnTransactions.Size = New System.Drawing.Size(150, 28)
        Me.btnTransactions.TabIndex = 8
        Me.btnTransactions.Text = "TRANSACTIONS"
        '
        'btnVenueSummary
        '
        Me.btnVenueSummary.Location = New System.Drawing.Point(12, 212)
        Me.btnVenueSummary.Name = "btnVenueSummary"
        Me.btnVenueSummary.Size = New System.Drawing.Size(150, 28)
        Me.btnVenueSummary.TabIndex = 9
        Me.btnVenueSummary.Text = "VENUE SUMMARY"
        '
        'btnDateSummary
        '
        Me.btnDateSummary.Location = New System.Drawing.Point(168, 212)
        Me.btnDateSummary.Name = "btnDateSummary"
        Me.btnDateSummary.Size = New System.Drawing.Size(150, 28)
        Me.btnDateSummary.TabIndex = 10
        Me.btnDateSummary.Text = "DATE SUMMARY"
        '
        'btnCashReport
        '
        Me.btnCashReport.Location = New System.Drawing.Point(12, 244)
        Me.btnCashReport.Name = "btnCashReport"
        Me.btnCashReport.Size = New System.Drawing.Size(150, 28)
        Me.btnCashReport.TabIndex = 11
        Me.btnCashReport.Text = "CASH REPORT"
        '
        'btnCashList
        '
        Me.btnCashList.Location = New System.Drawing.Point(168, 244)
        Me.btnCashList.Name = "btnCashList"
        Me.btnCashList.Size = New System.Drawing.Size(150, 28)
        Me.btnCashList.TabIndex = 12
        Me.btnCashList.Text = "CASH REPORT + LIST"
        '
        'btnDayReport
        '
        Me.btnDayReport.Location = New System.Drawing.Point(12, 276)
        Me.btnDayReport.Name = "btnDayReport"
        Me.btnDayReport.Size = New System.Drawing.Size(150, 28)
        Me.btnDayReport.TabIndex = 13
        Me.btnDayReport.Text = "DAY REPORT"
        '
        'labTrack
        '
        Me.labTrack.Location = New System.Drawing.Point(12, 316)
        Me.labTrack.Name = "labTrack"
        Me.labTrack.Size = New System.Drawing.Size(100, 21)
        Me.labTrack.Text = "TRACK / RACE"
        '
        'txtTid
        '
        Me.txtTid.Location = New System.Drawing.Point(118, 316)
        Me.txtTid.Name = "txtTid"
        Me.txtTid.Size = New System.Drawing.Size(60, 21)
        Me.txtTid.TabIndex = 14
        '
        'nudRace
        '
        Me.nudRace.Location = New System.Drawing.Point(184, 316)
        Me.nudRace.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudRace.Name = "nudRace"
        Me.nudRace.Size = New System.Drawing.Size(50, 21)
        Me.nudRace.TabIndex = 15
        Me.nudRace.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnResult
        '
        Me.btnResult.Location = New System.Drawing.Point(240, 312)
        Me.btnResult.Name = "btnResult"
        Me.btnResult.Size = New System.Drawing.Size(78, 28)
        Me.btnResult.TabIndex = 16
        Me.btnResult.Text = "RESULT"
        '
        'TermGrpsMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 352)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.labOrg, Me.cboOrg, Me.labGrp, Me.cboGrp, Me.labVen, Me.cboVen, Me.labDates, Me.dtpStart, Me.dtpEnd, Me.chkLocale, Me.chkNoPreview, Me.btnVenueList, Me.btnTransactions, Me.btnVenueSummary, Me.btnDateSummary, Me.btnCashReport, Me.btnCashList, Me.btnDayReport, Me.labTrack, Me.txtTid, Me.nudRace, Me.btnResult})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "TermGrpsMain"
        Me.Text = "TERMGRPS"
        CType(Me.nudRace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents labOrg As System.Windows.Forms.Label
    Friend WithEvents cboOrg As System.Windows.Forms.ComboBox
    Friend WithEvents labGrp As System.Windows.Forms.Label
    Friend WithEvents cboGrp As System.Windows.Forms.ComboBox
    Friend WithEvents labVen As System.Windows.Forms.Label
    Friend WithEvents cboVen As System.Windows.Forms.ComboBox
    Friend WithEvents labDates As System.Windows.Forms.Label
    Friend WithEvents dtpStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkLocale As System.Windows.Forms.CheckBox
    Friend WithEvents chkNoPreview As System.Windows.Forms.CheckBox
    Friend WithEvents btnVenueList As System.Windows.Forms.Button
    Friend WithEvents btnTransactions As System.Windows.Forms.Button
    Friend WithEvents btnVenueSummary As System.Windows.Forms.Button
    Friend WithEvents btnDateSummary As System.Windows.Forms.Button
    Friend WithEvents btnCashReport As System.Windows.Forms.Button
    Friend WithEvents btnCashList As System.Windows.Forms.Button
    Friend WithEvents btnDayReport As System.Windows.Forms.Button
    Friend WithEvents labTrack As System.Windows.Forms.Label
    Friend WithEvents txtTid As System.Windows.Forms.TextBox
    Friend WithEvents nudRace As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnResult As System.Windows.Forms.Button
End Class
