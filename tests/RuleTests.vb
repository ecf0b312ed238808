''' <summary>
''' Tests the text rules the forms share: which letters count as vowels, the metre mark each
''' syllable chunk gets, and how Latin letters map to Arabic script. They also cover how FormRecord
''' and ConvertAll split words into syllables and text into lines.
''' </summary>
Public Class RuleTests

    <Fact>
    Public Sub OnlyTheNineVowelsAreVowels()
        ' Capital Ə and A pass, and so does the longer "ab". NotIsSes is the opposite in every
        ' case, and the empty string is no vowel.
        For Each c In {"ə", "ı", "ü", "ö", "a", "o", "u", "i", "e", "Ə", "A", "ab"}
            Assert.True(IsSes(c), c)
            Assert.False(NotIsSes(c), c)
        Next
        For Each c In {"b", "ç", "ş", "ğ", "1", ".", ""}
            Assert.False(IsSes(c), c)
            Assert.True(NotIsSes(c), c)
        Next
    End Sub

    <Fact>
    Public Sub MetreMarkFollowsTheChunk()
        ' A lone "ə", or "ə" after one consonant, is short (U). A closing consonant makes the
        ' chunk long, as in "kəl". "tab" gives two marks, "-U". For "kələm" the result is joined
        ' to "" so that an empty or Nothing result compares equal to "".
        Assert.Equal("-", UU("a"))
        Assert.Equal("-", UU("ki"))
        Assert.Equal("-U", UU("tab"))
        Assert.Equal("-", UU("ast"))
        Assert.Equal("U", UU("ə"))
        Assert.Equal("-", UU("ək"))
        Assert.Equal("U", UU("kə"))
        Assert.Equal("-", UU("kəl"))
        Assert.Equal("", "" & UU("kələm"))
    End Sub

    <Fact>
    Public Sub VowelsTakeTheirInitialFormOnlyAtTheStartOfAChunk()
        ' In "aa" only the first a takes the initial form, while "əə" yields a single character.
        Assert.Equal("آا", ConvertEbced("aa"))
        Assert.Equal("ٳ", ConvertEbced("əə"))
        Assert.Equal("اؤؤ", ConvertEbced("üü"))
        Assert.Equal("شغچ1", ConvertEbced("ŞĞÇ1"))
    End Sub

    ' Each word takes other branches of the syllable split: consonant-vowel-consonant-vowel,
    ' vowel-vowel, vowel-consonant-consonant, consonant-vowel-vowel, a lone letter, and runs of
    ' spaces.
    <Theory>
    <InlineData("kitab", " کیتاب ")>
    <InlineData("aile", " آایله ")>
    <InlineData("ast", " آست ")>
    <InlineData("daa", " داآ ")>
    <InlineData("a  b", " آ  ب ")>
    Public Sub RecordSplitsSyllablesBeforeConverting(ByVal latin As String, ByVal arabic As String)
        Using f As New FormRecord
            f.TextKeleme.Text = latin
            Assert.Equal(arabic, f.TextBoxEnced.Text)
        End Using
    End Sub

    <Fact>
    Public Sub QosmaConvertsEachLineWithItsMetre()
        ' Text and metre come back joined by "@", with every line ending in vbCrLf.
        Dim parts = ConvertAll("aile" & vbCrLf & "ast kə").Split("@"c)
        Assert.Equal(" آایله " & vbCrLf & "آست ک " & vbCrLf, parts(0))
        Assert.Equal("--U" & vbCrLf & "-UU" & vbCrLf, parts(1))
    End Sub

End Class
