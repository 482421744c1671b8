Imports TermGrps

''' <summary>
''' Opens the main form, sets a date, track code and race, and presses the result button to check
''' the result window's labels for three races in turn. Race 3 fills four sets of labels; race 4 has
''' fewer exotics, so its blank labels show that the old text was cleared; race 9 brings a Question
''' dialog. The main form is closed in Finally, because Answering would otherwise take a visible
''' leftover main form as the next form to answer in later tests.
''' </summary>
<Collection("ui")>
Public Class ResultTests

    <Fact>
    Public Sub ResultButton_ShowsTheRace_AShorterRaceClearsTheOldExtras_AndAnUnknownRaceIsSaid()
        Ui.Run(Sub()
                   Pick(0, 0, 0, "2026-12-02", "2026-12-02", True)
                   Dim m As New TermGrpsMain
                   m.Show()
                   Try
                       Ctl(Of DateTimePicker)(m, "dtpStart").Value = New Date(2026, 12, 2)
                       Ctl(Of TextBox)(m, "txtTid").Text = "ASC"
                       Ctl(Of NumericUpDown)(m, "nudRace").Value = 3
                       Ctl(Of Button)(m, "btnResult").PerformClick()
                       ' Single fails if the button left more than one result window visible.
                       Dim res As TermResult = Application.OpenForms.OfType(Of TermResult).Single(Function(f) f.Visible)
                       Dim label As Func(Of String, String) = Function(n) Ctl(Of Label)(res, n).Text
                       Assert.Equal("Ascot (GB) Race 3", label("labResult"))
                       Assert.Equal({"1", "SILVER ARROW", "4.20", "2.10", "1.60"}, {"p1", "r1", "wn1", "pl1", "sh1"}.Select(label))
                       Assert.Equal({"6", "RED LANTERN"}, {"p5", "r5"}.Select(label))
                       ' This race has three exotics, so the fourth slot stays blank.
                       Assert.Equal({"2-EX (1-5) 18.40", "2-TRI (1-5-8) 96.00", "1-SUP (1-5-8-2) 410.50", ""}, {"ex1", "ex2", "ex3", "ex4"}.Select(label))

                       Ctl(Of NumericUpDown)(m, "nudRace").Value = 4
                       Ctl(Of Button)(m, "btnResult").PerformClick()
                       Assert.Equal("Ascot (GB) Race 4", label("labResult"))
                       Assert.Equal({"2-EX (3-9) 31.20", "", ""}, {"ex1", "ex2", "ex3"}.Select(label))

                       Dim msg As String = Nothing
                       Ctl(Of NumericUpDown)(m, "nudRace").Value = 9
                       Answering(Sub() Ctl(Of Button)(m, "btnResult").PerformClick(), Sub(q) msg = Dismiss(q))
                       Assert.Contains("no such race", msg)
                   Finally
                       m.Close()
                   End Try
               End Sub)
    End Sub

End Class
