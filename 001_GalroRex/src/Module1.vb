Module Module1

    ''' <summary>
    ''' One SoftwareLock shared program-wide; as a Module member, every form reaches this same
    ''' instance.
    ''' </summary>
    Public SL As New SoftwareLock.SoftwareLock

End Module
