''' <summary>
''' What the screens share: the community loaded at login, the selection the reports read, the
''' back end, the dialogs and the report fonts.
''' </summary>
Public Module TermGrpsModule

    Public cy As wsSOLVARA.Community      ' the community loaded at login
    Public odx, gdx As Integer            ' chosen organisation and group in cy
    Public lid As Long                    ' chosen venue's database id, 0 for all
    Public cmy, org, grp, ven As String   ' chosen names, "" for all
    Public sDt, eDt As String             ' date range, yyyy-MM-dd
    Public exc As String                  ' local currency symbol
    Public InLocale, NoPreview As Boolean
    Public wsd As New wsSOLVARA.Service1
    Public tx As wsSOLVARA.Transactions
    Public qes As New Question
    Public qa As New Qax
    Public ans As Boolean

    Public f5r As New Font("Arial", 5, FontStyle.Regular)
    Public f6r As New Font("Arial", 6, FontStyle.Regular)
    Public f7r As New Font("Arial", 7, FontStyle.Regular)
    Public f8r As New Font("Arial", 8, FontStyle.Regular)
    Public f8b As New Font("Arial", 8, FontStyle.Bold)
    Public f10b As New Font("Arial", 10, FontStyle.Bold)
    Public f12b As New Font("Arial", 12, FontStyle.Bold)
    Public f14b As New Font("Arial", 14, FontStyle.Bold)

    Private trackMap As wsSOLVARA.TrkMap

    ''' <summary>
    ''' The start: asks for the login until the back end accepts it, then runs the main form.
    ''' Cancel ends the program.
    ''' </summary>
    Public Sub Main()
        Application.EnableVisualStyles()
        Do
            If Not qes.message(0, "LOGIN", "ENTER COMMUNITY") Then Return
            Try
                cy = wsd.GetCommunity(qes.commOut, qes.userOut, qes.passOut)
                If cy.exm = "success" Then Exit Do
                ans = qa.Answer("||LOGIN||" & cy.exm, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            Catch ex As Exception
                ans = qa.Answer("||LOGIN||" & ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            End Try
        Loop
        cmy = qes.commOut
        exc = cy.exc
        Application.Run(New TermGrpsMain)
    End Sub

    ''' <summary>An amount as printed: thousands separated, two decimals.</summary>
    Public Function EditDouble(ByVal d As Double) As String
        Return d.ToString("#,##0.00")
    End Function

    ''' <summary>The name of a sport code; an unknown code is returned as it is.</summary>
    Public Function GetSport(ByVal spt As String) As String
        Select Case spt
            Case "H" : Return "Horses"
            Case "G" : Return "Greyhounds"
            Case "T" : Return "Trotting"
            Case "S" : Return "Soccer"
        End Select
        Return spt
    End Function

    ''' <summary>The name of a track id from the back end's track map, fetched once; an unknown id is returned as it is.</summary>
    Public Function TrackName(ByVal tid As String) As String
        If trackMap Is Nothing Then trackMap = wsd.GetTrackMap()
        For t As Integer = 0 To trackMap.nts - 1
            If trackMap.trk(t).tid = tid Then Return trackMap.trk(t).trk
        Next
        Return tid
    End Function

End Module
