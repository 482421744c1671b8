Imports System.Collections.Concurrent
Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports System.Xml.Linq
Imports C1.C1PrintDocument
Imports C1.Win.C1PrintPreview
Imports TermGrps

''' <summary>Starts the stand-in back end on a free port with the sample data and points wsd at it.</summary>
Public Class ServerFixture
    Implements IDisposable

    Public ReadOnly Url As String
    Private ReadOnly server As Process

    Public Sub New()
        ' The sample data, with 46 more bets struck at PIER on 2026-10-01 for the page break.
        Dim dir As String = Path.GetDirectoryName(GetType(ServerFixture).Assembly.Location)
        Dim data As XElement = XElement.Load(Path.Combine(dir, "sample.xml"))
        For i As Integer = 1 To 46
            data.Add(<trx cmy="BRAVO" org="NORTH" grp="COAST" lid="9000003" ven="PIER" tid="ROM" trk="Romford (GB)" ser=<%= "P" & i %> dat="2026-10-01" rac="1" exr="1" dol="1" tps="WIN" txt="1" amt="2" pay="0" rfd="0" sts="A" spt="G"/>)
        Next
        Dim file As String = Path.Combine(Path.GetTempPath(), "termgrps-tests.xml")
        data.Save(file)
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        server = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(dir, "SolvaraServer.exe") & """ " & port & " """ & file & """") With {.UseShellExecute = False})
        Url = "http://localhost:" & port & "/Service1.asmx"
        For t As Integer = 1 To 100
            Try
                Using c As New TcpClient("localhost", port)
                End Using
                Exit For
            Catch ex As SocketException
                Thread.Sleep(100)
            End Try
        Next
        Ui.Run(Sub() wsd.Url = Url)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
    End Sub
End Class

<CollectionDefinition("ui")>
Public Class UiCollection
    Implements ICollectionFixture(Of ServerFixture)
End Class

''' <summary>
''' Runs the program's windows on one thread, as the program does, and answers its dialogs: each
''' step gets the next dialog or main form that shows.
''' </summary>
Public Module Ui

    Private ReadOnly work As New BlockingCollection(Of Action)
    Private worker As Thread

    Public Sub Run(ByVal a As Action)
        SyncLock work
            If worker Is Nothing Then
                worker = New Thread(Sub()
                                        ' A fault in a window's handler fails the test instead of opening a dialog.
                                        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
                                        For Each w As Action In work.GetConsumingEnumerable()
                                            w()
                                        Next
                                    End Sub) With {.IsBackground = True}
                worker.SetApartmentState(ApartmentState.STA)
                worker.Start()
            End If
        End SyncLock
        Dim err As Exception = Nothing
        Dim done As New ManualResetEventSlim
        work.Add(Sub()
                     Try
                         a()
                     Catch ex As Exception
                         err = ex
                     End Try
                     done.Set()
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("the windows did not answer")
        If err IsNot Nothing Then Throw New Exception(err.ToString(), err)
    End Sub

    ''' <summary>Runs action with steps answering each Question dialog or main form in turn; returns the steps left.</summary>
    Public Function Answering(ByVal action As Action, ByVal ParamArray steps As Action(Of Form)()) As Integer
        Dim todo As New Queue(Of Action(Of Form))(steps)
        Dim last As Form = Nothing
        Dim failure As Exception = Nothing
        Dim hooked As New List(Of Form)
        Dim hidden As EventHandler = Sub(s, e)
                                         If s Is last AndAlso Not last.Visible Then last = Nothing
                                     End Sub
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   If last IsNot Nothing AndAlso Not last.IsDisposed Then Return
                                   Dim f As Form = Application.OpenForms.Cast(Of Form).Where(Function(o) o.Visible AndAlso (TypeOf o Is Question OrElse TypeOf o Is TermGrpsMain)).OrderBy(Function(o) If(TypeOf o Is Question, 0, 1)).FirstOrDefault()
                                   If f Is Nothing OrElse todo.Count = 0 Then Return
                                   If Not hooked.Contains(f) Then
                                       AddHandler f.VisibleChanged, hidden
                                       hooked.Add(f)
                                   End If
                                   last = f
                                   Try
                                       todo.Dequeue()(f)
                                   Catch ex As Exception
                                       failure = ex
                                       f.Close()
                                   End Try
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
            For Each f As Form In hooked
                RemoveHandler f.VisibleChanged, hidden
            Next
        End Try
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
        Return todo.Count
    End Function

    ''' <summary>The control of that name on the form.</summary>
    Public Function Ctl(Of T As Control)(ByVal f As Control, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Types into the Question dialog's boxes (community first, as a user does) and presses OK.</summary>
    Public Sub Login(ByVal q As Form, ByVal cmy As String, ByVal usr As String, ByVal pwd As String)
        Ctl(Of TextBox)(q, "txtCmy").Text = cmy.Substring(0, 1)
        Ctl(Of TextBox)(q, "txtCmy").Text = cmy
        Ctl(Of TextBox)(q, "txtUser").Text = usr
        Ctl(Of TextBox)(q, "txtPassword").Text = pwd
        Ctl(Of Button)(q, "btnOK").PerformClick()
    End Sub

    ''' <summary>Reads the message of the Question dialog and presses OK.</summary>
    Public Function Dismiss(ByVal q As Form) As String
        Dim msg As String = Ctl(Of Label)(q, "labTitle").Text
        Ctl(Of Button)(q, "btnOK").PerformClick()
        Return msg
    End Function

    ''' <summary>The document the print form's preview shows.</summary>
    Public Function Shown(ByVal p As TermGrpsPrint) As C1PrintDocument
        Return Ctl(Of C1PrintPreview)(p, "vp").Document
    End Function

    Public Function Texts(ByVal page As List(Of RenderItem)) As List(Of String)
        Return page.Where(Function(i) i.Text IsNot Nothing).Select(Function(i) i.Text).ToList()
    End Function

    ''' <summary>The texts on the line at the height of the first item that reads text, left to right.</summary>
    Public Function Row(ByVal page As List(Of RenderItem), ByVal text As String) As List(Of String)
        Dim y As Single = page.First(Function(i) i.Text = text).Y
        Return page.Where(Function(i) i.Text IsNot Nothing AndAlso Math.Abs(i.Y - y) < 0.01).OrderBy(Function(i) i.X).Select(Function(i) i.Text).ToList()
    End Function

    ''' <summary>Sets the selection globals as the main form does.</summary>
    Public Sub Pick(ByVal o As Integer, ByVal g As Integer, ByVal venLid As Long, ByVal s As String, ByVal e As String, ByVal local As Boolean)
        cy = wsd.GetCommunity("BRAVO", "", "bravo1")
        cmy = "BRAVO" : exc = cy.exc
        odx = o : gdx = g
        org = cy.org(o).org : grp = cy.org(o).grp(g).grp
        lid = venLid
        ven = If(venLid = 0, "", cy.org(o).grp(g).ven.First(Function(v) v.lid = venLid).ven)
        sDt = s : eDt = e
        InLocale = local
        NoPreview = False
    End Sub

End Module
