''' <summary>
''' Splits text into chunks by a vowel/consonant pattern and renders each chunk two ways: as
''' Arabic-script letters and as a "-", "U" or "-U" code. IsSes and NotIsSes classify the leading
''' character of a string against a fixed set of nine vowels. ConvertAll uses them to look up to
''' four characters ahead in each word, chooses chunks of one to three characters, and passes every
''' chunk to both ConvertEbced and UU. No module state is shared; ConvertAll returns both renderings
''' joined by "@". HerfSes and HerfNotSes map small index numbers to single letters.
''' </summary>
Module ModuleSes
    ''' <summary>
    ''' Only the first character is tested, after lowercasing; the result is True only for ə ı ü ö a
    ''' o u i e. The consonant branch and the final Else both return False, so any other first
    ''' character gives False, as does an empty string.
    ''' </summary>
    Function IsSes(ByVal s As String) As Boolean
        s = LCase(s)
        If Mid(s, 1, 1) = "ə" Or _
                    Mid(s, 1, 1) = "ı" Or _
                    Mid(s, 1, 1) = "ü" Or _
                    Mid(s, 1, 1) = "ö" Or _
                    Mid(s, 1, 1) = "a" Or _
                    Mid(s, 1, 1) = "o" Or _
                    Mid(s, 1, 1) = "u" Or _
                    Mid(s, 1, 1) = "i" Or _
                    Mid(s, 1, 1) = "e" Then
            Return True
        ElseIf Mid(s, 1, 1) = "b" Or _
                    Mid(s, 1, 1) = "c" Or _
                    Mid(s, 1, 1) = "d" Or _
                    Mid(s, 1, 1) = "f" Or _
                    Mid(s, 1, 1) = "g" Or _
                    Mid(s, 1, 1) = "h" Or _
                    Mid(s, 1, 1) = "j" Or _
                    Mid(s, 1, 1) = "k" Or _
                    Mid(s, 1, 1) = "l" Or _
                    Mid(s, 1, 1) = "m" Or _
                    Mid(s, 1, 1) = "n" Or _
                    Mid(s, 1, 1) = "p" Or _
                    Mid(s, 1, 1) = "q" Or _
                    Mid(s, 1, 1) = "r" Or _
                    Mid(s, 1, 1) = "s" Or _
                    Mid(s, 1, 1) = "t" Or _
                    Mid(s, 1, 1) = "v" Or _
                    Mid(s, 1, 1) = "x" Or _
                    Mid(s, 1, 1) = "y" Or _
                    Mid(s, 1, 1) = "z" Or _
                    Mid(s, 1, 1) = "þ" Or _
                    Mid(s, 1, 1) = "ð" Or _
                    Mid(s, 1, 1) = "ç" Then
            Return False
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns the exact opposite of IsSes for every input, so an empty string gives True. When
    ''' ConvertAll reads past the end of a word with Mid, the missing character therefore counts as
    ''' a non-vowel.
    ''' </summary>
    Function NotIsSes(ByVal s As String) As Boolean
        s = LCase(s)
        If Mid(s, 1, 1) = "ə" Or _
                   Mid(s, 1, 1) = "ı" Or _
                   Mid(s, 1, 1) = "ü" Or _
                   Mid(s, 1, 1) = "ö" Or _
                   Mid(s, 1, 1) = "a" Or _
                   Mid(s, 1, 1) = "o" Or _
                   Mid(s, 1, 1) = "u" Or _
                   Mid(s, 1, 1) = "i" Or _
                   Mid(s, 1, 1) = "e" Then
            Return False
        ElseIf Mid(s, 1, 1) = "b" Or _
                    Mid(s, 1, 1) = "c" Or _
                    Mid(s, 1, 1) = "d" Or _
                    Mid(s, 1, 1) = "f" Or _
                    Mid(s, 1, 1) = "g" Or _
                    Mid(s, 1, 1) = "h" Or _
                    Mid(s, 1, 1) = "j" Or _
                    Mid(s, 1, 1) = "k" Or _
                    Mid(s, 1, 1) = "l" Or _
                    Mid(s, 1, 1) = "m" Or _
                    Mid(s, 1, 1) = "n" Or _
                    Mid(s, 1, 1) = "p" Or _
                    Mid(s, 1, 1) = "q" Or _
                    Mid(s, 1, 1) = "r" Or _
                    Mid(s, 1, 1) = "s" Or _
                    Mid(s, 1, 1) = "t" Or _
                    Mid(s, 1, 1) = "v" Or _
                    Mid(s, 1, 1) = "x" Or _
                    Mid(s, 1, 1) = "y" Or _
                    Mid(s, 1, 1) = "z" Or _
                    Mid(s, 1, 1) = "þ" Or _
                    Mid(s, 1, 1) = "ð" Or _
                    Mid(s, 1, 1) = "ç" Then
            Return True
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Maps each character of the lowercased input, by 1-based position i, to an Arabic-script
    ''' letter. Vowels take a separate, often two-character form when i = 1, and ə after position 1
    ''' adds nothing. ConvertAll calls this once per chunk, so "position 1" means the start of each
    ''' chunk, not of the word. For example, "a" alone gets the initial form, while in "ta" it gets
    ''' the plain alef. An empty string returns "".
    ''' </summary>
    Function ConvertEbced(ByVal s As String) As String
        Dim ebced As String = ""
        s = LCase(s)
        Dim i As Integer
        For i = 1 To Len(s)
            If Mid(s, i, 1) = "ə" Then
                If i = 1 Then
                    ebced += "ٳ"
                Else
                    ebced += ""
                End If
            ElseIf Mid(s, i, 1) = "ı" Then
                If i = 1 Then
                    ebced += "ائ"
                Else
                    ebced += "ئ"
                End If
            ElseIf Mid(s, i, 1) = "ü" Then
                If i = 1 Then
                    ebced += "اؤ"
                Else
                    ebced += "ؤ"
                End If
            ElseIf Mid(s, i, 1) = "ö" Then
                If i = 1 Then
                    ebced += "اۉ"
                Else
                    ebced += "ۉ"
                End If
            ElseIf Mid(s, i, 1) = "a" Then
                If i = 1 Then
                    ebced += "آ"
                Else
                    ebced += "ا"
                End If
            ElseIf Mid(s, i, 1) = "o" Then
                If i = 1 Then
                    ebced += "او"
                Else
                    ebced += "و"
                End If
            ElseIf Mid(s, i, 1) = "u" Then
                If i = 1 Then
                    ebced += "او"
                Else
                    ebced += "و"
                End If
            ElseIf Mid(s, i, 1) = "i" Then
                If i = 1 Then
                    ebced += "ای"
                Else
                    ebced += "ی"
                End If
            ElseIf Mid(s, i, 1) = "e" Then
                ' A non-initial "e" yields the same letter as "h" does.
                If i = 1 Then
                    ebced += "ا"
                Else
                    ebced += "ه"
                End If
            ElseIf Mid(s, i, 1) = "b" Then
                ebced += "ب"
            ElseIf Mid(s, i, 1) = "c" Then
                ebced += "ج"
            ElseIf Mid(s, i, 1) = "d" Then
                ebced += "د"
            ElseIf Mid(s, i, 1) = "f" Then
                ebced += "ف"
            ElseIf Mid(s, i, 1) = "g" Then
                ebced += "گ"
            ElseIf Mid(s, i, 1) = "h" Then
                ebced += "ه"
            ElseIf Mid(s, i, 1) = "j" Then
                ebced += "ژ"
            ElseIf Mid(s, i, 1) = "k" Then
                ebced += "ک"
            ElseIf Mid(s, i, 1) = "l" Then
                ebced += "ل"
            ElseIf Mid(s, i, 1) = "m" Then
                ebced += "م"
            ElseIf Mid(s, i, 1) = "n" Then
                ebced += "ن"
            ElseIf Mid(s, i, 1) = "p" Then
                ebced += "پ"
            ElseIf Mid(s, i, 1) = "q" Then
                ebced += "ق"
            ElseIf Mid(s, i, 1) = "r" Then
                ebced += "ر"
            ElseIf Mid(s, i, 1) = "s" Then
                ebced += "س"
            ElseIf Mid(s, i, 1) = "t" Then
                ebced += "ت"
            ElseIf Mid(s, i, 1) = "v" Then
                ebced += "و"
            ElseIf Mid(s, i, 1) = "x" Then
                ebced += "خ"
            ElseIf Mid(s, i, 1) = "y" Then
                ebced += "ی"
            ElseIf Mid(s, i, 1) = "z" Then
                ebced += "ز"
            ElseIf Mid(s, i, 1) = "ç" Then
                ebced += "چ"
            ElseIf Mid(s, i, 1) = "ş" Then
                ebced += "ش"
            ElseIf Mid(s, i, 1) = "ğ" Then
                ebced += "غ"
            Else
                ' Characters with no mapping, such as digits, punctuation, þ and ð, are copied
                ' unchanged.
                ebced += Mid(s, i, 1)
            End If
        Next

        Return ebced
    End Function
    Function ConvertAll(ByVal Soz As String) As String
        Dim U As String = ""
        ' Ustring starts with one space, so the first half of the result always begins with a
        ' space. U gets no such prefix and no separator between words.
        Dim Ustring As String = " "
        ' Lines are split only on CRLF. An empty input still yields one empty line holding one
        ' empty word, so ConvertAll("") returns "  " & vbCrLf & "@" & vbCrLf.
        Dim Setirler As Object = Split(Soz, vbCrLf, -1, CompareMethod.Text)
        ' Loop counters and SW are Short, so line, word and character counts must stay within the
        ' Short range.
        For G As Short = LBound(Setirler) To UBound(Setirler)
            Dim Sozler As Object = Split(Setirler(G), " ", -1, CompareMethod.Text)
            For I As Short = LBound(Sozler) To UBound(Sozler)
                Dim SW As Short = 1
                ' Each pass reads up to four characters from SW as V (IsSes) or C (NotIsSes);
                ' positions past the word's end read as C. The rules pick the chunk: VCV takes 1,
                ' VCC takes 2, CVCV takes 2, CVCC takes 3, CVV takes 2, VV takes 1, anything else
                ' takes 1. SW always advances, so the loop ends. For example, in "kitab", k-i-t-a
                ' is CVCV, giving "ki"; then t-a-b-end is CVCC, giving "tab", so U gets "-" then
                ' "-U".
                Do Until SW > Len(Sozler(I))
                    If ModuleSes.IsSes(Mid(Sozler(I), SW, 1)) = True And ModuleSes.NotIsSes(Mid(Sozler(I), SW + 1, 1)) = True And ModuleSes.IsSes(Mid(Sozler(I), SW + 2, 1)) = True Then
                        Ustring = Ustring & ModuleSes.ConvertEbced(Trim(Mid(Sozler(I), SW, 1)))
                        U += ModuleSes.UU(Trim(Mid(Sozler(I), SW, 1)))
                        SW = SW + 1
                    ElseIf ModuleSes.IsSes(Mid(Sozler(I), SW, 1)) = True And ModuleSes.NotIsSes(Mid(Sozler(I), SW + 1, 1)) = True And ModuleSes.NotIsSes(Mid(Sozler(I), SW + 2, 1)) = True Then
                        Ustring = Ustring & ModuleSes.ConvertEbced(Trim(Mid(Sozler(I), SW, 2)))
                        U += ModuleSes.UU(Trim(Mid(Sozler(I), SW, 2)))
                        SW = SW + 2
                    ElseIf ModuleSes.NotIsSes(Mid(Sozler(I), SW, 1)) = True And ModuleSes.IsSes(Mid(Sozler(I), SW + 1, 1)) = True And ModuleSes.NotIsSes(Mid(Sozler(I), SW + 2, 1)) = True And ModuleSes.IsSes(Mid(Sozler(I), SW + 3, 1)) = True Then
                        Ustring = Ustring & ModuleSes.ConvertEbced(Trim(Mid(Sozler(I), SW, 2)))
                        U += ModuleSes.UU(Trim(Mid(Sozler(I), SW, 2)))
                        SW = SW + 2
                    ElseIf ModuleSes.NotIsSes(Mid(Sozler(I), SW, 1)) = True And ModuleSes.IsSes(Mid(Sozler(I), SW + 1, 1)) = True And ModuleSes.NotIsSes(Mid(Sozler(I), SW + 2, 1)) = True And ModuleSes.NotIsSes(Mid(Sozler(I), SW + 3, 1)) = True Then
                        Ustring = Ustring & ModuleSes.ConvertEbced(Trim(Mid(Sozler(I), SW, 3)))
                        U += ModuleSes.UU(Trim(Mid(Sozler(I), SW, 3)))
                        SW = SW + 3
                    ElseIf ModuleSes.NotIsSes(Mid(Sozler(I), SW, 1)) = True And ModuleSes.IsSes(Mid(Sozler(I), SW + 1, 1)) = True And ModuleSes.IsSes(Mid(Sozler(I), SW + 2, 1)) = True Then
                        Ustring = Ustring & ModuleSes.ConvertEbced(Trim(Mid(Sozler(I), SW, 2)))
                        U += ModuleSes.UU(Trim(Mid(Sozler(I), SW, 2)))
                        SW = SW + 2
                    ElseIf ModuleSes.IsSes(Mid(Sozler(I), SW, 1)) = True And ModuleSes.IsSes(Mid(Sozler(I), SW + 1, 1)) = True Then
                        Ustring = Ustring & ModuleSes.ConvertEbced(Trim(Mid(Sozler(I), SW, 1)))
                        U += ModuleSes.UU(Trim(Mid(Sozler(I), SW, 1)))
                        SW = SW + 1
                    Else
                        Ustring = Ustring & ModuleSes.ConvertEbced(Trim(Mid(Sozler(I), SW, 1)))
                        U += ModuleSes.UU(Trim(Mid(Sozler(I), SW, 1)))
                        SW = SW + 1
                    End If
                Loop
                ' Only Ustring gets a space after each word. A word made empty by consecutive
                ' spaces adds just this space.
                Ustring = Ustring & " "
            Next
            ' Both halves end every line, including the last, with CRLF.
            U += vbCrLf
            Ustring = Ustring & vbCrLf
        Next
        ' The result has the form transliteration, "@", then codes, and each half has the same
        ' number of lines.
        Return Ustring & "@" & U
    End Function

    ''' <summary>
    ''' Codes a chunk from its length and the vowels it holds. Only a, o, u and i are tested here,
    ''' so chunks whose only vowels are ə ı ü ö or e fall to the second branch.
    ''' </summary>
    Function UU(ByVal s As String) As String
        s = LCase(s)
        Dim U As String
        If InStr(s, "a") > 0 Or InStr(s, "o") > 0 Or InStr(s, "u") > 0 Or InStr(s, "i") > 0 Then

            If Len(s) = 1 Then
                U = "-"
            ElseIf Len(s) = 2 Then
                U = "-"
            ElseIf Len(s) = 3 Then
                ' InStr returns the first occurrence, so "-U" needs a, o, u or i at position 2
                ' without the same letter at position 1. For example, "tab" gives "-U", while
                ' "ata" gives "-".
                If InStr(s, "a") = 2 Or InStr(s, "o") = 2 Or InStr(s, "u") = 2 Or InStr(s, "i") = 2 Then
                    U = "-U"
                Else
                    U = "-"
                End If
            End If
        Else

            ' For chunks with none of a, o, u or i, a single character such as "e" or "k" gives
            ' "U". Two characters give "-" when the first is a vowel, as in "et", and "U"
            ' otherwise, as in "be". Three characters always give "-".
            If Len(s) = 1 Then
                U = "U"
            ElseIf Len(s) = 2 Then
                If IsSes(Mid(s, 1, 1)) = True Then
                    U = "-"
                Else
                    U = "U"
                End If

            ElseIf Len(s) = 3 Then
                U = "-"

            End If
        End If


        ' A length of 0 or above 3 leaves U unassigned, so Nothing is returned. ConvertAll only
        ' passes chunks of 1 to 3 characters.
        Return U
    End Function

    ''' <summary>
    ''' Maps 1 to 9 onto the same nine vowels IsSes accepts, in a different order; any other value
    ''' returns "".
    ''' </summary>
    Function HerfSes(ByVal i As Short) As String
        Dim s As String = ""
        If i = 1 Then
            s = "a"
        ElseIf i = 2 Then
            s = "u"
        ElseIf i = 3 Then
            s = "o"
        ElseIf i = 4 Then
            s = "i"
        ElseIf i = 5 Then
            s = "ı"
        ElseIf i = 6 Then
            s = "ö"
        ElseIf i = 7 Then
            s = "ü"
        ElseIf i = 8 Then
            s = "e"
        ElseIf i = 9 Then
            s = "ə"
        End If

        Return s
    End Function
    ''' <summary>
    ''' Maps 1 to 23 onto consonants, any other value returning "". The set includes ş and ğ, which
    ''' IsSes rejects and NotIsSes accepts only through its Else branch, and it omits þ and ð.
    ''' </summary>
    Function HerfNotSes(ByVal i As Short) As String
        Dim s As String = ""

        If i = 1 Then
            s = "q"
        ElseIf i = 2 Then
            s = "r"
        ElseIf i = 3 Then
            s = "t"
        ElseIf i = 4 Then
            s = "y"
        ElseIf i = 5 Then
            s = "p"
        ElseIf i = 6 Then
            s = "s"
        ElseIf i = 7 Then
            s = "d"
        ElseIf i = 8 Then
            s = "f"
        ElseIf i = 9 Then
            s = "g"
        ElseIf i = 10 Then
            s = "h"
        ElseIf i = 11 Then
            s = "j"
        ElseIf i = 12 Then
            s = "k"
        ElseIf i = 13 Then
            s = "l"
        ElseIf i = 14 Then
            s = "z"
        ElseIf i = 15 Then
            s = "x"
        ElseIf i = 16 Then
            s = "c"
        ElseIf i = 17 Then
            s = "v"
        ElseIf i = 18 Then
            s = "b"
        ElseIf i = 19 Then
            s = "n"
        ElseIf i = 20 Then
            s = "m"
        ElseIf i = 21 Then
            s = "ç"
        ElseIf i = 22 Then
            s = "ş"
        ElseIf i = 23 Then
            s = "ğ"
        End If

        Return s

    End Function

End Module
