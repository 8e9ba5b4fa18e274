' Names four icon sizes by explicit integer codes, where Jumbo is 4 rather than 3.
Namespace BralaFen
    Public Enum IconSize As Integer
        Large = 0
        Small = 1
        ExtraLarge = 2
        Jumbo = 4
    End Enum
End Namespace
