' Seismic module holding one private string that only code inside this module can see.
Public Module Seismic

    ''' <summary>
    ''' Raggruppamento in Gruppi I,II,II ai sensi delle NTC 2008
    ''' </summary>
    ''' <remarks></remarks>
    Private gruppiNTC As String

End Module
