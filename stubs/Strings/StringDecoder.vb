' Stand-in: the program's string decoder is not part of this repository. This one decodes nothing:
' it returns a token made from the id alone, and the program's resources are keyed by those tokens.
Namespace Strings
    Public NotInheritable Class StringDecoder
        Public Shared Function Decode(id As Integer) As String
            Return id.ToString(Globalization.CultureInfo.InvariantCulture)
        End Function
    End Class
End Namespace
