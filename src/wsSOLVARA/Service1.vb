Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA

    ''' <summary>
    ''' The wagering back end's SOAP client (document/literal), at the address in My.Settings. Each
    ''' reply carries exm: "success", or a text that says what went wrong. Dates are "yyyy-MM-dd";
    ''' lid 0, org "" or grp "" mean any.
    ''' </summary>
    <WebServiceBinding(Name:="Service1Soap", [Namespace]:=Service1.ns), System.ComponentModel.DesignerCategory("code")> _
    Public Class Service1
        Inherits SoapHttpClientProtocol

        ''' <summary>
        ''' ns is both the prefix of each SOAPAction and the XML namespace of the requests, the
        ''' replies and every data class, so it must match the back end's namespace exactly, or
        ''' calls and deserialising fail.
        ''' </summary>
        Public Const ns As String = "http://gws.wagering.example/"

        ''' <summary>
        ''' Each instance reads the address from the settings when it is built. TermGrpsModule keeps
        ''' one instance, wsd, for the life of the program.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.Url = My.MySettings.Default.TermGrps_wsSOLVARA_Service1
        End Sub

        ''' <summary>
        ''' In document/literal calls the parameter names become the request's element names, so
        ''' renaming cmy, usr or pwd changes what the back end receives.
        ''' </summary>
        <SoapDocumentMethod(ns & "GetCommunity", RequestNamespace:=ns, ResponseNamespace:=ns)> _
        Public Function GetCommunity(ByVal cmy As String, ByVal usr As String, ByVal pwd As String) As Community
            ' Invoke returns the reply's values as an array whose element 0 is the return value,
            ' and the cast expects that value to be a Community.
            Return CType(Me.Invoke("GetCommunity", New Object() {cmy, usr, pwd})(0), Community)
        End Function

        ''' <summary>
        ''' Invoke pairs the object array with the method's parameters by position, so the array
        ''' must keep the parameter order.
        ''' </summary>
        <SoapDocumentMethod(ns & "GetTransactions", RequestNamespace:=ns, ResponseNamespace:=ns)> _
        Public Function GetTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As Transactions
            Return CType(Me.Invoke("GetTransactions", New Object() {lid, org, grp, sDt, eDt})(0), Transactions)
        End Function

        <SoapDocumentMethod(ns & "GetCashReport", RequestNamespace:=ns, ResponseNamespace:=ns)> _
        Public Function GetCashReport(ByVal lid As Long, ByVal sDt As String, ByVal eDt As String) As Transactions
            Return CType(Me.Invoke("GetCashReport", New Object() {lid, sDt, eDt})(0), Transactions)
        End Function

        ''' <summary>
        ''' Unlike GetTransactions, the two summaries take no lid: they cover an organisation and
        ''' group, not a single venue.
        ''' </summary>
        <SoapDocumentMethod(ns & "GetVenueSummary", RequestNamespace:=ns, ResponseNamespace:=ns)> _
        Public Function GetVenueSummary(ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String, ByVal InLocale As Boolean) As VenueSummary
            Return CType(Me.Invoke("GetVenueSummary", New Object() {org, grp, sDt, eDt, InLocale})(0), VenueSummary)
        End Function

        <SoapDocumentMethod(ns & "GetDateSummary", RequestNamespace:=ns, ResponseNamespace:=ns)> _
        Public Function GetDateSummary(ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String, ByVal InLocale As Boolean) As DateSummary
            Return CType(Me.Invoke("GetDateSummary", New Object() {org, grp, sDt, eDt, InLocale})(0), DateSummary)
        End Function

        ''' <summary>
        ''' GetDayReport takes every filter: a venue id as well as organisation, group and dates.
        ''' </summary>
        <SoapDocumentMethod(ns & "GetDayReport", RequestNamespace:=ns, ResponseNamespace:=ns)> _
        Public Function GetDayReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String, ByVal InLocale As Boolean) As DayReport
            Return CType(Me.Invoke("GetDayReport", New Object() {lid, org, grp, sDt, eDt, InLocale})(0), DayReport)
        End Function

        ''' <summary>
        ''' dat is a single day in yyyy-MM-dd and rac is the race number. TermGrpsMain sends its
        ''' start date and its race picker here.
        ''' </summary>
        <SoapDocumentMethod(ns & "GetRaceResult", RequestNamespace:=ns, ResponseNamespace:=ns)> _
        Public Function GetRaceResult(ByVal tid As String, ByVal dat As String, ByVal rac As Integer) As RaceResult
            Return CType(Me.Invoke("GetRaceResult", New Object() {tid, dat, rac})(0), RaceResult)
        End Function

        <SoapDocumentMethod(ns & "GetTrackMap", RequestNamespace:=ns, ResponseNamespace:=ns)> _
        Public Function GetTrackMap() As TrkMap
            ' With no parameters the argument array is empty, but the result still comes back at
            ' index 0.
            Return CType(Me.Invoke("GetTrackMap", New Object() {})(0), TrkMap)
        End Function
    End Class

    ''' <summary>A community: its local currency symbol and its organisations, groups and venues.</summary>
    <XmlType([Namespace]:=Service1.ns)> _
    Public Class Community
        ''' <summary>
        ''' XmlSerializer maps each public property to an element of the same name in ns, so the
        ''' reply fixes these property names; renaming one leaves it at its default after a call.
        ''' </summary>
        Public Property exm As String
        Public Property exc As String
        ''' <summary>
        ''' Position matters: the main form's cboOrg index, kept as odx, indexes this array
        ''' directly.
        ''' </summary>
        Public Property org As orginfo()
    End Class

    <XmlType([Namespace]:=Service1.ns)> _
    Public Class orginfo
        Public Property org As String
        ''' <summary>The share of cash out the venues keep; the rest is the tax held.</summary>
        Public Property exx As Double
        ''' <summary>
        ''' Likewise, gdx indexes grp.
        ''' </summary>
        Public Property grp As grpinfo()
    End Class

    <XmlType([Namespace]:=Service1.ns)> _
    Public Class grpinfo
        Public Property grp As String
        ''' <summary>
        ''' nvn arrives alongside ven, and the main form loops over ven from 0 to nvn - 1, so nvn
        ''' must not exceed the length of ven.
        ''' </summary>
        Public Property nvn As Integer
        Public Property ven As veninfo()
    End Class

    <XmlType([Namespace]:=Service1.ns)> _
    Public Class veninfo
        ''' <summary>
        ''' The main form copies lid into the global lid when its venue is chosen, and 0 stands for
        ''' all venues in the requests.
        ''' </summary>
        Public Property lid As Long
        Public Property org As String
        Public Property grp As String
        Public Property ven As String
        Public Property typ As String
        Public Property bal As Double
        Public Property csh As Double
        Public Property acc As String
        Public Property pin As String
        Public Property flg As Integer
    End Class

    <XmlType([Namespace]:=Service1.ns)> _
    Public Class Transactions
        Public Property exm As String
        Public Property ntx As Integer
        Public Property trx As transactioninfo()
    End Class

    ''' <summary>One bet: struck at lid on dat, cashed at ldx on cdt; amounts in local currency, exr the rate to $US.</summary>
    <XmlType([Namespace]:=Service1.ns)> _
    Public Class transactioninfo
        Public Property cmy As String
        Public Property org As String
        Public Property grp As String
        Public Property lid As Long
        Public Property ven As String
        Public Property tid As String
        Public Property trk As String
        Public Property ser As String
        Public Property dat As String
        Public Property btm As String
        Public Property sig As String
        Public Property rac As Integer
        Public Property exr As Double
        Public Property dol As Double
        Public Property tps As String
        Public Property txt As String
        Public Property amt As Double
        Public Property pay As Double
        Public Property rfd As Double
        Public Property cdt As String
        Public Property ctm As String
        Public Property sts As String
        Public Property flg As Integer
        Public Property spt As String
        Public Property ldx As Long
        Public Property vns As String
    End Class

    ''' <summary>One summary row: the key it sums (ven, dat, spt, tps or tid) with its count, amount, payout and average bet.</summary>
    <XmlType([Namespace]:=Service1.ns)> _
    Public Class suminfo
        Public Property ven As String
        Public Property dat As String
        Public Property spt As String
        Public Property tps As String
        Public Property tid As String
        Public Property cnt As Integer
        Public Property amt As Double
        Public Property pay As Double
        Public Property avg As Double
    End Class

    ''' <summary>Rows per venue in trx(1..nvn), and the totals.</summary>
    <XmlType([Namespace]:=Service1.ns)> _
    Public Class VenueSummary
        Public Property exm As String
        ''' <summary>
        ''' trx runs from 1: with three venues nvn is 3 and trx has four rows, with trx(0) unused.
        ''' </summary>
        Public Property nvn As Integer
        Public Property cnt As Integer
        Public Property amt As Double
        Public Property pay As Double
        Public Property avg As Double
        Public Property trx As suminfo()
    End Class

    ''' <summary>Rows per date in trx(0..nvn-1), and the totals.</summary>
    <XmlType([Namespace]:=Service1.ns)> _
    Public Class DateSummary
        Public Property exm As String
        ''' <summary>
        ''' Unlike VenueSummary, trx starts at 0. Three dates give nvn 3 and rows trx(0) to trx(2),
        ''' so the two summaries cannot share one loop.
        ''' </summary>
        Public Property nvn As Integer
        Public Property cnt As Integer
        Public Property amt As Double
        Public Property pay As Double
        Public Property avg As Double
        Public Property trx As suminfo()
    End Class

    ''' <summary>Amount, payout and count by status (A active, R resolved, S settled, T total), then rows per sport, tote pool and track.</summary>
    <XmlType([Namespace]:=Service1.ns)> _
    Public Class DayReport
        Public Property exm As String
        Public Property amtA As Double
        Public Property amtR As Double
        Public Property amtS As Double
        Public Property amtT As Double
        Public Property payA As Double
        Public Property payR As Double
        Public Property payS As Double
        Public Property payT As Double
        Public Property cntA As Integer
        Public Property cntR As Integer
        Public Property cntS As Integer
        Public Property cntT As Integer
        Public Property cspt As Integer
        Public Property spt As suminfo()
        Public Property ctps As Integer
        Public Property tps As suminfo()
        Public Property ctid As Integer
        Public Property tid As suminfo()
    End Class

    ''' <summary>A race's result in res(1..nre): places 1 to 5, then the extra results.</summary>
    <XmlType([Namespace]:=Service1.ns)> _
    Public Class RaceResult
        Public Property exm As String
        ''' <summary>
        ''' res(0) is unused. With five places and two extra results nre is 7, the places sit at
        ''' res(1) to res(5) and the extras at res(6) and res(7).
        ''' </summary>
        Public Property nre As Integer
        Public Property res As resultinfo()
    End Class

    <XmlType([Namespace]:=Service1.ns)> _
    Public Class resultinfo
        ''' <summary>
        ''' Every field but rac is text, dol and pay included, so any sum or number format needs a
        ''' parse first.
        ''' </summary>
        Public Property trk As String
        Public Property rac As Integer
        Public Property txt As String
        Public Property nam As String
        Public Property win As String
        Public Property plc As String
        Public Property shw As String
        Public Property dol As String
        Public Property tps As String
        Public Property pay As String
    End Class

End Namespace
