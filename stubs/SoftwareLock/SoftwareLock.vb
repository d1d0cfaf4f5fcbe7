' Stand-in for the SoftwareLock licensing library (not served by any registry). This copy is
' never registered: every key given to Register is refused, and no key exists.
Namespace Global.SoftwareLock

    Public Class SoftwareLock

        Public Enum HashAlgorithms
            None
        End Enum

        Public Property AppName As String
        Public Property Password As String
        Public Property HashAlgorithm As HashAlgorithms
        Public Property ReferenceLength As Integer
        Public Property RegistryBaseKey As String
        Public Property RegistrySubKey As String

        ''' <summary>False: this copy is a trial.</summary>
        Public ReadOnly Property isRegistered() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>Submits a serial key; True when it activates the copy. Every key is refused.</summary>
        Public Function Register(ByVal serialKey As String) As Boolean
            Return False
        End Function

        ''' <summary>Drops the registration; True when there was one to drop, which is never.</summary>
        Public Function CancelRegistration() As Boolean
            Return False
        End Function
    End Class

End Namespace
