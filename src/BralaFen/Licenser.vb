Imports System.IO
Imports IntelliLock.Licensing

Namespace BralaFen
    ''' <summary>
    ''' The licence component of the main form. Nothing here can verify a licence file's signature,
    ''' so the status is never Licensed: LicenseFileNotFound when no file of LicenseExtension lies
    ''' beside the program, InvalidSignature when one does.
    ''' </summary>
    Public Class Licenser
        Inherits System.ComponentModel.Component

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property LicenseExtension As String
        Public Property SoftwareIcon As Icon
        Public Property SoftwareLogo As Image

        Friend ReadOnly Property Status As LicenseStatus
            Get
                If Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*." & LicenseExtension).Length = 0 Then
                    Return LicenseStatus.LicenseFileNotFound
                End If
                Return LicenseStatus.InvalidSignature
            End Get
        End Property
    End Class
End Namespace
