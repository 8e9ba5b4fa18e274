' Lists fourteen license check outcomes, coded 0 to 13 with no gaps.
Namespace IntelliLock.Licensing
    Friend Enum LicenseStatus As Integer
        ''' <summary>
        ''' Being 0, this is the default value of any unset variable of this type.
        ''' </summary>
        NotChecked = 0
        Licensed = 1
        EvaluationMode = 2
        EvaluationExpired = 3
        LicenseFileNotFound = 4
        HardwareNotMatched = 5
        InvalidSignature = 6
        ServerValidationFailed = 7
        Deactivated = 8
        Reactivated = 9
        FloatingLicenseUserExceeded = 10
        FloatingLicenseServerError = 11
        FullVersionExpired = 12
        FloatingLicenseServerTimeout = 13
    End Enum
End Namespace
