''' <summary>
''' Tests the number-to-words conversion directly, on a form instance that is never shown. It also
''' checks that every word the conversion produces names a non-empty audio stream in the project
''' resources, which voice reading needs. The cases cover zero, the teens, hundreds and a fraction
''' read as thousandths of a dinar. They also cover the singular, dual and plural forms of thousand,
''' million and billion.
''' </summary>
Public Class RulesTests
    <Theory>
    <InlineData(0, "صفردينار")>
    <InlineData(11, "فقط أحدعشر دينار و صفر درهم لاغير")>
    <InlineData(312, "فقط ثلاثمائة و اثناعشر دينار و صفر درهم لاغير")>
    <InlineData(125, "فقط مائة و خمسة و عشرون دينار و صفر درهم لاغير")>
    <InlineData(10.013, "فقط عشرة دينار و ثلاثة عشر  درهم لاغير")>
    <InlineData(0.5, "فقط خمسمائة  درهم لاغير")>
    <InlineData(1002003000, "فقط  مليار و  مليونان و ثلاثة آلاف دينار و صفر درهم لاغير")>
    <InlineData(2003001000, "فقط  ملياران و ثلاثة ملايين و  ألف دينار و صفر درهم لاغير")>
    <InlineData(3001002000, "فقط ثلاثة مليارات و  مليون و  ألفان دينار و صفر درهم لاغير")>
    <InlineData(10011000, "فقط عشرة ملايين و أحدعشر ألف دينار و صفر درهم لاغير")>
    Public Sub NumToTxtWritesDinarsAndDirhams(ByVal amount As Double, ByVal words As String)
        Assert.Equal(words, New iReader.frmiReader().NumToTxt(amount))
    End Sub

    <Fact>
    Public Sub EveryWordThatCanBeWrittenHasAClip()
        Dim f As New iReader.frmiReader()
        ' The large amounts with mixed digits reach words that the theory cases do not produce.
        For Each amount In {0, 10.013, 1002003000, 2003001000, 3001002000, 123456789012.345, 987654321098.765, 111222333444.555, 666777888999.999}
            ' Splitting on single spaces leaves empty entries wherever the text has double spaces,
            ' so those are dropped before lookup.
            For Each word In f.NumToTxt(amount).Split(" "c).Where(Function(w) w <> "")
                Dim clip = TryCast(iReader.My.Resources.ResourceManager.GetObject(word), IO.Stream)
                Assert.True(clip IsNot Nothing AndAlso clip.Length > 0, word)
            Next
        Next
    End Sub
End Class
