Option Strict Off
Option Explicit On
Public Class TellerListClass
    Public exm As String
    ''' <summary>
    ''' ntl is not tied to the length of tellers, and nothing here keeps them equal.
    ''' </summary>
    Public ntl As Integer
    Public Class teller
        Public exm As String        ' N Example
        Public tlr As Integer       ' N Teller.
        Public nam As String        ' C Teller.
        Public cmy As String        ' C Company.
        Public org As String        ' C Organisation.
        Public grp As String        ' C Group.
        Public ven As String        ' C Venue.
        Public lid As Long          ' Database ID  9000000.
        Public atm As String
        Public stm As String
        Public etm As String
        Public flt As Double
        Public flg As Integer
        Public cdb As Double
        Public trn As Integer
        Public amt As Double
        Public act As Integer       ' 1=Active, 0=Inactive.
    End Class
    ''' <summary>
    ''' Stays Nothing until ReDim, so indexing it first throws NullReferenceException.
    ''' </summary>
    Public tellers() As teller
End Class
