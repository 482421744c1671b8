''' <summary>Shows a message in the Question dialog, qes.</summary>
Public Class Qax

    Public Enum Presets
        onlyOK
    End Enum

    ''' <summary>
    ''' "|" in msg starts a new line. onlyOK offers continue only. The dialog keeps its own place
    ''' and size, so left, top, width and height are not applied.
    ''' </summary>
    Public Function Answer(ByVal msg As String, ByVal preset As Presets, ByVal tle As String, ByVal left As Integer, ByVal top As Integer, ByVal width As Integer, ByVal height As Integer) As Boolean
        Return qes.message(3, tle, msg)
    End Function

End Class
