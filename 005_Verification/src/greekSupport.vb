' A private string-to-string map plus the Unicode code points of the subscript and superscript
' digits.
Public Module greekSupport

    Private greekMap As Generic.Dictionary(Of String, String)

    Public Enum SubScript
        n0 = 8320
        n1 = 8321
        n2 = 8322
        n3 = 8323
        n4 = 8324
        n5 = 8325
        n6 = 8326
        n7 = 8327
        n8 = 8328
        n9 = 8329
    End Enum

    ''' <summary>
    ''' Superscripts 1, 2 and 3 sit at 185, 178 and 179, outside the 8304 block, so a digit's value
    ''' cannot be found by adding an offset to n0.
    ''' </summary>
    Public Enum SuperScript
        n0 = 8304
        n1 = 185
        n2 = 178
        n3 = 179
        n4 = 8308
        n5 = 8309
        n6 = 8310
        n7 = 8311
        n8 = 8312
        n9 = 8313
    End Enum

End Module
