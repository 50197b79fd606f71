' Stand-in for the VB6 compatibility library's Support module (not in Mono): the two functions the
' upgraded form calls as VB6.FontChangeBold and VB6.Format.
Option Strict Off
Option Explicit On
Imports System.Drawing

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support

        ''' <summary>The same font with bold set or cleared.</summary>
        Public Function FontChangeBold(ByVal CurrentFont As Font, ByVal Bold As Boolean) As Font
            If Bold Then
                Return New Font(CurrentFont, CurrentFont.Style Or FontStyle.Bold)
            End If
            Return New Font(CurrentFont, CurrentFont.Style And Not FontStyle.Bold)
        End Function

        Public Function Format(ByVal Expression As Object, ByVal Style As String) As String
            Return Strings.Format(Expression, Style)
        End Function

    End Module

End Namespace
