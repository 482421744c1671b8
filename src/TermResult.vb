' Shows one race result on a form. The constructor collects the designer's labels into arrays, and
' DisplayAresult blanks every label through ClearResult before writing a heading, five main rows
' from res(1) to res(5), and extra lines from res(6) onward.
Imports System.Drawing.Printing

Partial Public Class TermResult
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Arrays are used from index 1 and element 0 stays Nothing; row r of each column array is
    ''' filled from res(r).
    ''' </summary>
    Private rx(5) As Label
    Private nx(5) As Label
    Private wx(5) As Label
    Private px(5) As Label
    Private sx(5) As Label
    Private ex(18) As Label

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' set up arrays
        rx(1) = p1
        rx(2) = p2
        rx(3) = p3
        rx(4) = p4
        rx(5) = p5
        nx(1) = r1
        nx(2) = r2
        nx(3) = r3
        nx(4) = r4
        nx(5) = r5
        wx(1) = wn1
        wx(2) = wn2
        wx(3) = wn3
        wx(4) = wn4
        wx(5) = wn5
        px(1) = pl1
        px(2) = pl2
        px(3) = pl3
        px(4) = pl4
        px(5) = pl5
        sx(1) = sh1
        sx(2) = sh2
        sx(3) = sh3
        sx(4) = sh4
        sx(5) = sh5
        ex(1) = ex1
        ex(2) = ex2
        ex(3) = ex3
        ex(4) = ex4
        ex(5) = ex5
        ex(6) = ex6
        ex(7) = ex7
        ex(8) = ex8
        ex(9) = ex9
        ex(10) = ex10
        ex(11) = ex11
        ex(12) = ex12
        ex(13) = ex13
        ex(14) = ex14
        ex(15) = ex15
        ex(16) = ex16
        ex(17) = ex17
        ex(18) = ex18
    End Sub

    Private Sub Result_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = New Point(160, 220)
    End Sub

    Public Sub DisplayAresult(ByVal rs As TermGrps.wsSOLVARA.RaceResult)
        Dim r As Integer
        ClearResult()
        ' The heading takes the track and race number from res(1) only.
        labResult.Text = rs.res(1).trk + " Race " + rs.res(1).rac.ToString
        For r = 1 To 5  ' main results
            rx(r).Text = rs.res(r).txt
            nx(r).Text = rs.res(r).nam
            wx(r).Text = rs.res(r).win
            px(r).Text = rs.res(r).plc
            sx(r).Text = rs.res(r).shw
        Next
        ' Extra results shift down by five, so res(6) goes to ex(1) and res(8) to ex(3). When nre
        ' is below 6 the loop does not run, and the extra labels stay blank from ClearResult.
        For r = 6 To rs.nre  ' extra results
            ex(r - 5).Text = rs.res(r).dol + "-" + rs.res(r).tps + " (" + rs.res(r).txt + ") " + rs.res(r).pay
        Next
    End Sub

    Private Sub ClearResult()
        Dim r As Integer
        labResult.Text = ""
        For r = 1 To 5  ' main results
            rx(r).Text = ""
            nx(r).Text = ""
            wx(r).Text = ""
            px(r).Text = ""
            sx(r).Text = ""
        Next
        ' All 18 extra labels are blanked, because a new result may have fewer extra lines than
        ' the previous one.
        For r = 1 To 18  ' extra results
            ex(r).Text = ""
        Next
    End Sub
End Class
