' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which is not
' to be had here. It holds only the member the program calls, handing on to Visual Basic's Format.
Namespace Microsoft.VisualBasic.Compatibility.VB6
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Public Module Support
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            Return Global.Microsoft.VisualBasic.Strings.Format(Expression, Style)
        End Function
    End Module
End Namespace
