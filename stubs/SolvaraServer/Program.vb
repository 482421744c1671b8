' Stand-in for the wagering back end that TermGrps.wsSOLVARA.Service1 calls, which cannot be had
' here. A console program: SolvaraServer.exe PORT DATAFILE. It listens on localhost and answers
' document/literal SOAP for the operations the program calls, each computed from the XML data
' file (see sample.xml) and the request. It replies with the proxy's own data classes.
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Xml
Imports System.Xml.Serialization
Imports TermGrps.wsSOLVARA

Module Program

    Private data As XElement
    Private ReadOnly ns As XNamespace = Service1.ns
    Private Const soapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Sub Main(ByVal args As String())
        data = XElement.Load(args(1))
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://localhost:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("SolvaraServer listening on http://localhost:" & args(0) & "/ with " & args(1))
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Try
                Answer(ctx)
            Catch ex As Exception
                Console.WriteLine(ex.Message)
                ctx.Response.StatusCode = 500
            End Try
            ctx.Response.Close()
        Loop
    End Sub

    ''' <summary>Reads the operation and its parameters from the request and writes the reply.</summary>
    Private Sub Answer(ByVal ctx As HttpListenerContext)
        Dim op As XElement = XElement.Load(ctx.Request.InputStream).Elements().First(Function(e) e.Name.LocalName = "Body").Elements().First()
        Dim p As Func(Of String, String) = Function(n) If(op.Element(ns + n)?.Value, "")
        Dim result As Object
        Select Case op.Name.LocalName
            Case "GetCommunity" : result = GetCommunity(p("cmy"), p("usr"), p("pwd"))
            Case "GetTransactions" : result = GetTransactions(CLng(p("lid")), p("org"), p("grp"), p("sDt"), p("eDt"))
            Case "GetCashReport" : result = GetCashReport(CLng(p("lid")), p("sDt"), p("eDt"))
            Case "GetVenueSummary" : result = GetVenueSummary(p("org"), p("grp"), p("sDt"), p("eDt"), CBool(p("InLocale")))
            Case "GetDateSummary" : result = GetDateSummary(p("org"), p("grp"), p("sDt"), p("eDt"), CBool(p("InLocale")))
            Case "GetDayReport" : result = GetDayReport(CLng(p("lid")), p("org"), p("grp"), p("sDt"), p("eDt"), CBool(p("InLocale")))
            Case "GetRaceResult" : result = GetRaceResult(p("tid"), p("dat"), CInt(p("rac")))
            Case "GetTrackMap" : result = GetTrackMap()
            Case Else : Throw New InvalidOperationException("no such operation " & op.Name.LocalName)
        End Select
        Dim ser As New XmlSerializer(result.GetType(), New XmlRootAttribute(op.Name.LocalName & "Result") With {.Namespace = Service1.ns})
        ctx.Response.ContentType = "text/xml; charset=utf-8"
        Using w As XmlWriter = XmlWriter.Create(ctx.Response.OutputStream)
            w.WriteStartElement("soap", "Envelope", soapNs)
            w.WriteStartElement("soap", "Body", soapNs)
            w.WriteStartElement(op.Name.LocalName & "Response", Service1.ns)
            ser.Serialize(w, result)
            w.WriteEndElement()
            w.WriteEndElement()
            w.WriteEndElement()
        End Using
    End Sub

    ''' <summary>Copies an element's attributes into the properties of the same names.</summary>
    Private Function Fill(Of T As New)(ByVal e As XElement) As T
        Dim o As New T
        For Each a As XAttribute In e.Attributes()
            Dim pi As Reflection.PropertyInfo = GetType(T).GetProperty(a.Name.LocalName)
            If pi IsNot Nothing Then pi.SetValue(o, Convert.ChangeType(a.Value, pi.PropertyType, CultureInfo.InvariantCulture))
        Next
        Return o
    End Function

    Private Function InRange(ByVal dat As String, ByVal sDt As String, ByVal eDt As String) As Boolean
        Return dat <> "" AndAlso String.CompareOrdinal(dat, sDt) >= 0 AndAlso String.CompareOrdinal(dat, eDt) <= 0
    End Function

    ''' <summary>All the data file's transactions.</summary>
    Private Function AllRows() As IEnumerable(Of transactioninfo)
        Return data.<trx>.Select(Function(e) Fill(Of transactioninfo)(e))
    End Function

    ''' <summary>The data file's transactions struck in the range, for lid 0 (any) or lid, org "" (any) or org, grp "" (any) or grp.</summary>
    Private Function Struck(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As List(Of transactioninfo)
        Return AllRows().Where(Function(r) (lid = 0 OrElse r.lid = lid) AndAlso (org = "" OrElse r.org = org) AndAlso (grp = "" OrElse r.grp = grp) AndAlso InRange(r.dat, sDt, eDt)).ToList()
    End Function

    Private Function GetCommunity(ByVal cmy As String, ByVal usr As String, ByVal pwd As String) As Community
        Dim c As XElement = data.<community>.FirstOrDefault(Function(e) String.Equals(e.@cmy, cmy, StringComparison.OrdinalIgnoreCase))
        If c Is Nothing Then Return New Community With {.exm = "no such community " & cmy}
        ' A community starting with "A" logs in by user; any other by its own password.
        Dim ok As Boolean
        If cmy.ToUpper.StartsWith("A") Then
            ok = c.<user>.Any(Function(u) u.@usr = usr AndAlso u.@pwd = pwd)
        Else
            ok = (c.@pwd = pwd)
        End If
        If Not ok Then Return New Community With {.exm = "wrong password"}
        Return New Community With {.exm = "success", .exc = c.@exc, .org = c.<org>.Select(Function(o) New orginfo With {
            .org = o.@org, .exx = Double.Parse(o.@exx, CultureInfo.InvariantCulture), .grp = o.<grp>.Select(Function(g) New grpinfo With {
                .grp = g.@grp, .nvn = g.<ven>.Count(), .ven = g.<ven>.Select(Function(e)
                                                                                  Dim v As veninfo = Fill(Of veninfo)(e)
                                                                                  v.org = o.@org
                                                                                  v.grp = g.@grp
                                                                                  Return v
                                                                              End Function).ToArray()}).ToArray()}).ToArray()}
    End Function

    Private Function GetTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As Transactions
        Dim rows As List(Of transactioninfo) = Struck(lid, org, grp, sDt, eDt)
        Return New Transactions With {.exm = "success", .ntx = rows.Count, .trx = rows.ToArray()}
    End Function

    ''' <summary>Rows struck at lid in the range, and rows cashed at lid in the range, those struck before it too.</summary>
    Private Function GetCashReport(ByVal lid As Long, ByVal sDt As String, ByVal eDt As String) As Transactions
        Dim rows As List(Of transactioninfo) = AllRows().Where(Function(r) (r.lid = lid AndAlso InRange(r.dat, sDt, eDt)) OrElse (r.ldx = lid AndAlso InRange(r.cdt, sDt, eDt))).ToList()
        Return New Transactions With {.exm = "success", .ntx = rows.Count, .trx = rows.ToArray()}
    End Function

    ''' <summary>Count, amount, payout and average bet of rows; amounts times exr unless inLocale.</summary>
    Private Function Total(ByVal rows As IEnumerable(Of transactioninfo), ByVal inLocale As Boolean) As suminfo
        Dim s As New suminfo
        For Each r As transactioninfo In rows
            Dim f As Double = If(inLocale, 1, r.exr)
            s.cnt += 1
            s.amt += r.amt * f
            s.pay += r.pay * f
        Next
        s.amt = Math.Round(s.amt, 2)
        s.pay = Math.Round(s.pay, 2)
        If s.cnt > 0 Then s.avg = Math.Round(s.amt / s.cnt, 2)
        Return s
    End Function

    ''' <summary>Totals per value of the field key (ven, dat, spt, tps or tid), in the key's order.</summary>
    Private Function Sums(ByVal rows As List(Of transactioninfo), ByVal key As String, ByVal inLocale As Boolean) As List(Of suminfo)
        Dim k As Reflection.PropertyInfo = GetType(transactioninfo).GetProperty(key)
        Dim list As New List(Of suminfo)
        For Each g As IGrouping(Of Object, transactioninfo) In rows.GroupBy(Function(r) k.GetValue(r)).OrderBy(Function(x) x.Key)
            Dim s As suminfo = Total(g, inLocale)
            GetType(suminfo).GetProperty(key).SetValue(s, g.Key)
            list.Add(s)
        Next
        Return list
    End Function

    Private Function GetVenueSummary(ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String, ByVal inLocale As Boolean) As VenueSummary
        Dim rows As List(Of transactioninfo) = Struck(0, org, grp, sDt, eDt)
        Dim t As suminfo = Total(rows, inLocale)
        Dim list As List(Of suminfo) = Sums(rows, "ven", inLocale)
        list.Insert(0, New suminfo)     ' the rows are read from 1
        Return New VenueSummary With {.exm = "success", .nvn = list.Count - 1, .cnt = t.cnt, .amt = t.amt, .pay = t.pay, .avg = t.avg, .trx = list.ToArray()}
    End Function

    Private Function GetDateSummary(ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String, ByVal inLocale As Boolean) As DateSummary
        Dim rows As List(Of transactioninfo) = Struck(0, org, grp, sDt, eDt)
        Dim t As suminfo = Total(rows, inLocale)
        Dim list As List(Of suminfo) = Sums(rows, "dat", inLocale)
        Return New DateSummary With {.exm = "success", .nvn = list.Count, .cnt = t.cnt, .amt = t.amt, .pay = t.pay, .avg = t.avg, .trx = list.ToArray()}
    End Function

    Private Function GetDayReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String, ByVal inLocale As Boolean) As DayReport
        Dim rows As List(Of transactioninfo) = Struck(lid, org, grp, sDt, eDt)
        Dim sa As suminfo = Total(rows.Where(Function(r) r.sts = "A"), inLocale)
        Dim sr As suminfo = Total(rows.Where(Function(r) r.sts = "R"), inLocale)
        Dim ss As suminfo = Total(rows.Where(Function(r) r.sts = "S"), inLocale)
        Dim st As suminfo = Total(rows, inLocale)
        Dim spt As List(Of suminfo) = Sums(rows, "spt", inLocale)
        Dim tps As List(Of suminfo) = Sums(rows, "tps", inLocale)
        Dim tid As List(Of suminfo) = Sums(rows, "tid", inLocale)
        Return New DayReport With {.exm = "success",
            .amtA = sa.amt, .amtR = sr.amt, .amtS = ss.amt, .amtT = st.amt,
            .payA = sa.pay, .payR = sr.pay, .payS = ss.pay, .payT = st.pay,
            .cntA = sa.cnt, .cntR = sr.cnt, .cntS = ss.cnt, .cntT = st.cnt,
            .cspt = spt.Count, .spt = spt.ToArray(), .ctps = tps.Count, .tps = tps.ToArray(), .ctid = tid.Count, .tid = tid.ToArray()}
    End Function

    ''' <summary>A race's result: res(1..5) the places, then the extra results.</summary>
    Private Function GetRaceResult(ByVal tid As String, ByVal dat As String, ByVal rac As Integer) As RaceResult
        Dim race As XElement = data.<result>.FirstOrDefault(Function(e) e.@tid = tid AndAlso e.@dat = dat AndAlso CInt(e.@rac) = rac)
        If race Is Nothing Then Return New RaceResult With {.exm = "no such race " & tid & " " & dat & " race " & rac}
        Dim list As New List(Of resultinfo) From {New resultinfo}     ' the results are read from 1
        For Each e As XElement In race.<res>
            Dim r As resultinfo = Fill(Of resultinfo)(e)
            r.trk = race.@trk
            r.rac = rac
            list.Add(r)
        Next
        Return New RaceResult With {.exm = "success", .nre = list.Count - 1, .res = list.ToArray()}
    End Function

    Private Function GetTrackMap() As TrkMap
        Dim list As trkmapinfo() = data.<track>.Select(Function(e) Fill(Of trkmapinfo)(e)).ToArray()
        Return New TrkMap With {.exm = "success", .nts = list.Length, .trk = list}
    End Function

End Module
