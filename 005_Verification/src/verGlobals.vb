' Keeps one process-wide list of stored strength envelopes, starting empty.
Public Module verGlobals
    Public domains As New List(Of storedDomain)

End Module
