' Holds the venue selection fields (exm, cmy, org, grp, ven) and a tellerVen array of per-teller
' records; the class has no methods, so callers must fill every field and element themselves.
Option Strict Off
Option Explicit On
Public Class TellerVenuesClass
    Public exm As String
    Public cmy As String
    Public org As String
    Public grp As String
    Public ven As String
    Public exz As Single
    Public exr As Single
    Public exy As Single
    Public nvn As Integer
    Public curMisMatch As Boolean
    Public Class telven
        'N Venue.
        Public exm As String
        Public lid As String
        Public flg As String
        Public cmy As String
        Public org As String
        Public grp As String
        Public ven As String
        Public nam As String
        Public tlr As String
        Public atm As String
        Public stm As String
        Public etm As String
        Public flt As Double
        Public cdb As Double
        Public trn As String
        Public amt As Double
    End Class
    ''' <summary>
    ''' Declared without bounds, so it is Nothing until a caller ReDims it.
    ''' </summary>
    Public tellerVen() As telven
End Class
