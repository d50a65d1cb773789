' Stand-in for the SoftwareLock licence library, whose licence server can't be had here. It always
' refuses: no key registers this copy, so the program stays in its trial.
Namespace SoftwareLock

    Public Class SoftwareLock

        Public ReadOnly Property isRegistered As Boolean
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property SerialKey As String
            Get
                Return ""
            End Get
        End Property

        ''' <summary>The reference a buyer quotes to the vendor, worked out from this machine.</summary>
        Public ReadOnly Property Reference As String
            Get
                Dim h As Integer = (Environment.MachineName & "|" & Environment.UserName & "|" & Environment.ProcessorCount).GetHashCode()
                Return (h And &H7FFFFFFF).ToString("X8").Insert(4, "-")
            End Get
        End Property

        Public Function Register(key As String) As Boolean
            Return False
        End Function

        Public Function CancelRegistration() As Boolean
            Return False
        End Function

    End Class

End Namespace
