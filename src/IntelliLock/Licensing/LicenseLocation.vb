' Names three places a license can be held, coded 0 to 2.
Namespace IntelliLock.Licensing
    Friend Enum LicenseLocation As Integer
        Inbuilt = 0
        ExternalAssembly = 1
        HDD = 2
    End Enum
End Namespace
