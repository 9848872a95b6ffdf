' Tests of the nflib part: the code page 1252 encoding, the RSA result forms and the options
' written through XmlSerializer.
<TestFixture>
Public Class NflibTests

    <Test>
    Public Sub Windows1252EncodingMapsTableAndLatin1CharsBothWays()
        Dim enc As New nflib.Windows1252Encoding()
        ' Mixes characters that the code page maps into the 0x80 to 0x9F range, such as the euro
        ' sign and curly quotes, with Latin-1 letters that keep their own code.
        Dim text As String = ChrW(&H20AC) & ChrW(&H201C) & "Città" & ChrW(&H201D) & ChrW(&H2019) & "ß"
        Dim bytes = enc.GetBytes(text)
        ' For example U+20AC becomes 0x80 and U+201C becomes 0x93, while à and ß keep their values
        ' 0xE0 and 0xDF.
        Assert.That(bytes, [Is].EqualTo(New Byte() {&H80, &H93, &H43, &H69, &H74, &H74, &HE0, &H94, &H92, &HDF}))
        Assert.That(enc.GetString(bytes), [Is].EqualTo(text))
    End Sub

    <Test>
    Public Sub Windows1252EncodingWritesQuestionMarkForUnmappedChar()
        Dim enc As New nflib.Windows1252Encoding()
        ' U+4E00 has no byte in the code page, and neither has U+0100, just past Latin-1, so both
        ' are expected to become 0x3F, the question mark.
        Assert.That(enc.GetBytes("a" & ChrW(&H4E00) & ChrW(&H100)), [Is].EqualTo(New Byte() {&H61, &H3F, &H3F}))
    End Sub

    <Test>
    Public Sub RsaResultFormsDescribeTheSameBytes()
        ' Byte 200 is not ASCII, so AsString is expected to show it as a question mark, while
        ' AsBytes and the Base64 form keep all four bytes.
        Dim bytes As Byte() = {72, 105, 33, 200}
        Dim r As New nflib.RSAResult(bytes)
        Assert.That(r.AsBytes, [Is].EqualTo(bytes))
        Assert.That(r.AsString, [Is].EqualTo("Hi!?"))
        Assert.That(Convert.FromBase64String(r.AsBase64String), [Is].EqualTo(bytes))
    End Sub

    <Test>
    Public Sub OptionsReadBackFromXml()
        Dim o As New nflib.opts With {.backC = -16777216, .nodeC = 255, .font = "Arial", .axes = True, .read = True}
        Dim oBack = XmlRoundTrip(o)
        Assert.That({oBack.backC, oBack.nodeC}, [Is].EqualTo({-16777216, 255}))
        Assert.That(oBack.font, [Is].EqualTo("Arial"))
        Assert.That(oBack.axes, [Is].True)
        ' read is set to True but expected back as False, so the XML form is expected not to carry
        ' that value.
        Assert.That(oBack.read, [Is].False)

        ' Decimal and unsigned fields are included to check that they come back with equal values.
        Dim d As New nflib.dxfOpts With {.globalUnits = "m", .barUnits = "mm", .barTextSize = 2.5D, .dimDecimals = 2UI, .lapSpliceLength = 0.1D}
        Dim dBack = XmlRoundTrip(d)
        Assert.That({dBack.globalUnits, dBack.barUnits}, [Is].EqualTo({"m", "mm"}))
        Assert.That({dBack.barTextSize, dBack.lapSpliceLength}, [Is].EqualTo({2.5D, 0.1D}))
        Assert.That(dBack.dimDecimals, [Is].EqualTo(2UI))
    End Sub

    ''' <summary>
    ''' Serializes to an in-memory string and parses it back with the same serializer, so only the
    ''' members XmlSerializer writes survive.
    ''' </summary>
    Private Shared Function XmlRoundTrip(Of T)(value As T) As T
        Dim serializer As New System.Xml.Serialization.XmlSerializer(GetType(T))
        Using writer As New IO.StringWriter()
            serializer.Serialize(writer, value)
            Using reader As New IO.StringReader(writer.ToString())
                Return CType(serializer.Deserialize(reader), T)
            End Using
        End Using
    End Function

End Class
