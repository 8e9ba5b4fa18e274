Namespace TelvaLin.Toolbox
    ''' <summary>
    ''' The separator of a page list ("3,7") and the messages the page-list buttons show.
    ''' </summary>
    Public NotInheritable Class Config
        Public Const NgatPhay As String = ","
        Public Const speChonTuyChinh As String = "Choose ""Customer"" first."
        Public Const speChuoiKySai As String = "The page list is malformed: it must start with a page number followed by "","" ."
    End Class
End Namespace
