Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>The program's images, embedded from the Resources folder.</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        ''' <summary>The banner of the Question dialog (a blank placeholder).</summary>
        Friend ReadOnly Property tellerPro() As Global.System.Drawing.Bitmap
            Get
                Return New Global.System.Drawing.Bitmap(GetType(Resources).Assembly.GetManifestResourceStream("TermGrps.tellerPro.png"))
            End Get
        End Property
    End Module
End Namespace
