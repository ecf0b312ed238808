''' <summary>
''' Converts Latin-letter text typed into TextKeleme into Arabic-script letters in TextBoxEnced,
''' redoing the whole conversion on every edit. ConvertEbcedFull splits the input on spaces and
''' walks each word in short segments of one to three characters. It picks each segment's length
''' from the pattern of nearby characters, using IsSes and NotIsSes to test whether a character is
''' one of ə ı ü ö a o u i e. Each segment goes to ConvertEbced, where a set letter at the start of
''' a segment is written differently than one inside it. Button1 only selects the result text.
''' </summary>
Public Class FormRecord
    Private Sub TextKeleme_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextKeleme.TextChanged
        ' The full text is converted again on every keystroke, so the output never depends on
        ' earlier output.
        TextBoxEnced.Text = ConvertEbcedFull(TextKeleme.Text)
    End Sub
    Private Function ConvertEbcedFull(ByVal StringLatin As String) As String
        Dim i As Integer
        Dim j As Integer
        Dim d As String
        Dim s As Object
        d = " "
        ' A limit of -1 keeps every piece. Two spaces in a row give an empty word, which adds one
        ' extra space to the output.
        s = Split(StringLatin, " ", -1, CompareMethod.Text)
        For j = LBound(s) To UBound(s)
            i = 1
            ' i is a 1-based position in the word. Each branch below moves it forward by exactly
            ' the length of the segment it emits, so no character is skipped or repeated. Mid past
            ' the end returns "", which NotIsSes treats as outside the set and IsSes does not.
            Do While i <= Len(s(j))
                ' A set letter followed by one other character and then a set letter stands alone.
                ' In "ada", the first "a" becomes its own segment.
                If IsSes(Mid(s(j), i, 1)) And NotIsSes(Mid(s(j), i + 1, 1)) And IsSes(Mid(s(j), i + 2, 1)) Then
                    d = d & ConvertEbced(Trim(Mid(s(j), i, 1)))
                    i = i + 1
                ElseIf IsSes(Mid(s(j), i, 1)) And NotIsSes(Mid(s(j), i + 1, 1)) And NotIsSes(Mid(s(j), i + 2, 1)) Then
                    d = d & ConvertEbced(Trim(Mid(s(j), i, 2)))
                    i = i + 2
                ElseIf NotIsSes(Mid(s(j), i, 1)) And IsSes(Mid(s(j), i + 1, 1)) And NotIsSes(Mid(s(j), i + 2, 1)) And IsSes(Mid(s(j), i + 3, 1)) Then
                    d = d & ConvertEbced(Trim(Mid(s(j), i, 2)))
                    i = i + 2
                ElseIf NotIsSes(Mid(s(j), i, 1)) And IsSes(Mid(s(j), i + 1, 1)) And NotIsSes(Mid(s(j), i + 2, 1)) And NotIsSes(Mid(s(j), i + 3, 1)) Then
                    d = d & ConvertEbced(Trim(Mid(s(j), i, 3)))
                    i = i + 3
                ElseIf NotIsSes(Mid(s(j), i, 1)) And IsSes(Mid(s(j), i + 1, 1)) And IsSes(Mid(s(j), i + 2, 1)) Then
                    d = d & ConvertEbced(Trim(Mid(s(j), i, 2)))
                    i = i + 2
                ElseIf IsSes(Mid(s(j), i, 1)) And IsSes(Mid(s(j), i + 1, 1)) Then
                    d = d & ConvertEbced(Trim(Mid(s(j), i, 1)))
                    i = i + 1
                Else
                    d = d & ConvertEbced(Trim(Mid(s(j), i, 1)))
                    i = i + 1
                End If
            Loop
            ' The result starts with a space from d's initial value, and every word, including the
            ' last, is followed by a space.
            d = d & " "
        Next j
        ConvertEbcedFull = d
    End Function
    ''' <summary>
    ''' Maps one segment character by character after lowercasing it. Position 1 means the start of
    ''' the segment, not the start of the word.
    ''' </summary>
    Private Function ConvertEbced(ByVal s As String) As String
        Dim i As Integer
        Dim d As String
        d = ""
        s = LCase(s)
        For i = 1 To Len(s)
            If Mid(s, i, 1) = "ə" Then
                If i = 1 Then
                    d = d + "ٳ"
                Else
                    ' ə inside a segment adds nothing to the output.
                    d = d + ""
                End If
            ElseIf Mid(s, i, 1) = "ı" Then
                If i = 1 Then
                    d = d + "ائ"
                Else
                    d = d + "ئ"
                End If
            ElseIf Mid(s, i, 1) = "ü" Then
                If i = 1 Then
                    d = d + "اؤ"
                Else
                    d = d + "ؤ"
                End If
            ElseIf Mid(s, i, 1) = "ö" Then
                If i = 1 Then
                    d = d + "اۉ"
                Else
                    d = d + "ۉ"
                End If
            ElseIf Mid(s, i, 1) = "a" Then
                If i = 1 Then
                    d = d + "آ"
                Else
                    d = d + "ا"
                End If
            ElseIf Mid(s, i, 1) = "o" Then
                If i = 1 Then
                    d = d + "او"
                Else
                    d = d + "و"
                End If
            ElseIf Mid(s, i, 1) = "u" Then
                If i = 1 Then
                    d = d + "او"
                Else
                    d = d + "و"
                End If
            ElseIf Mid(s, i, 1) = "i" Then
                If i = 1 Then
                    d = d + "ای"
                Else
                    d = d + "ی"
                End If
            ElseIf Mid(s, i, 1) = "e" Then
                If i = 1 Then
                    d = d + "ا"
                Else
                    d = d + "ه"
                End If
            ElseIf Mid(s, i, 1) = "b" Then
                d = d + "ب"
            ElseIf Mid(s, i, 1) = "c" Then
                d = d + "ج"
            ElseIf Mid(s, i, 1) = "d" Then
                d = d + "د"
            ElseIf Mid(s, i, 1) = "f" Then
                d = d + "ف"
            ElseIf Mid(s, i, 1) = "g" Then
                d = d + "گ"
            ElseIf Mid(s, i, 1) = "h" Then
                d = d + "ه"
            ElseIf Mid(s, i, 1) = "j" Then
                d = d + "ژ"
            ElseIf Mid(s, i, 1) = "k" Then
                d = d + "ک"
            ElseIf Mid(s, i, 1) = "l" Then
                d = d + "ل"
            ElseIf Mid(s, i, 1) = "m" Then
                d = d + "م"
            ElseIf Mid(s, i, 1) = "n" Then
                d = d + "ن"
            ElseIf Mid(s, i, 1) = "p" Then
                d = d + "پ"
            ElseIf Mid(s, i, 1) = "q" Then
                d = d + "ق"
            ElseIf Mid(s, i, 1) = "r" Then
                d = d + "ر"
            ElseIf Mid(s, i, 1) = "s" Then
                d = d + "س"
            ElseIf Mid(s, i, 1) = "t" Then
                d = d + "ت"
            ElseIf Mid(s, i, 1) = "v" Then
                d = d + "و"
            ElseIf Mid(s, i, 1) = "x" Then
                d = d + "خ"
            ElseIf Mid(s, i, 1) = "y" Then
                d = d + "ی"
            ElseIf Mid(s, i, 1) = "z" Then
                d = d + "ز"
            ElseIf Mid(s, i, 1) = "ç" Then
                d = d + "چ"
            ElseIf Mid(s, i, 1) = "ş" Then
                d = d + "ش"
            ElseIf Mid(s, i, 1) = "ğ" Then
                d = d + "غ"
            Else
                ' Any character not listed, such as a digit or punctuation mark, is copied through
                ' unchanged.
                d = d + Mid(s, i, 1)
            End If
        Next i
        ConvertEbced = d
    End Function
    ''' <summary>
    ''' Only the first character is tested, after lowercasing. An empty string returns False.
    ''' </summary>
    Private Function IsSes(ByVal s As String) As Boolean
        s = LCase(s)
        If Mid(s, 1, 1) = "ə" Or Mid(s, 1, 1) = "ı" Or Mid(s, 1, 1) = "ü" Or Mid(s, 1, 1) = "ö" Or Mid(s, 1, 1) = "a" Or Mid(s, 1, 1) = "o" Or Mid(s, 1, 1) = "u" Or Mid(s, 1, 1) = "i" Or Mid(s, 1, 1) = "e" Then
            IsSes = True
        ElseIf Mid(s, 1, 1) = "b" Or Mid(s, 1, 1) = "c" Or Mid(s, 1, 1) = "d" Or Mid(s, 1, 1) = "f" Or Mid(s, 1, 1) = "g" Or Mid(s, 1, 1) = "h" Or Mid(s, 1, 1) = "j" Or Mid(s, 1, 1) = "k" Or Mid(s, 1, 1) = "l" Or Mid(s, 1, 1) = "m" Or Mid(s, 1, 1) = "n" Or Mid(s, 1, 1) = "p" Or Mid(s, 1, 1) = "q" Or Mid(s, 1, 1) = "r" Or Mid(s, 1, 1) = "s" Or Mid(s, 1, 1) = "t" Or Mid(s, 1, 1) = "v" Or Mid(s, 1, 1) = "x" Or Mid(s, 1, 1) = "y" Or Mid(s, 1, 1) = "z" Or Mid(s, 1, 1) = "þ" Or Mid(s, 1, 1) = "ð" Or Mid(s, 1, 1) = "ç" Then
            IsSes = False
        Else
            IsSes = False
        End If
    End Function
    ''' <summary>
    ''' Returns True for anything outside ə ı ü ö a o u i e, including an empty string. This is why
    ''' the branch conditions above behave as they do at a word end.
    ''' </summary>
    Private Function NotIsSes(ByVal s As String) As Boolean
        s = LCase(s)
        If Mid(s, 1, 1) = "ə" Or Mid(s, 1, 1) = "ı" Or Mid(s, 1, 1) = "ü" Or Mid(s, 1, 1) = "ö" Or Mid(s, 1, 1) = "a" Or Mid(s, 1, 1) = "o" Or Mid(s, 1, 1) = "u" Or Mid(s, 1, 1) = "i" Or Mid(s, 1, 1) = "e" Then
            NotIsSes = False
        ElseIf Mid(s, 1, 1) = "b" Or Mid(s, 1, 1) = "c" Or Mid(s, 1, 1) = "d" Or Mid(s, 1, 1) = "f" Or Mid(s, 1, 1) = "g" Or Mid(s, 1, 1) = "h" Or Mid(s, 1, 1) = "j" Or Mid(s, 1, 1) = "k" Or Mid(s, 1, 1) = "l" Or Mid(s, 1, 1) = "m" Or Mid(s, 1, 1) = "n" Or Mid(s, 1, 1) = "p" Or Mid(s, 1, 1) = "q" Or Mid(s, 1, 1) = "r" Or Mid(s, 1, 1) = "s" Or Mid(s, 1, 1) = "t" Or Mid(s, 1, 1) = "v" Or Mid(s, 1, 1) = "x" Or Mid(s, 1, 1) = "y" Or Mid(s, 1, 1) = "z" Or Mid(s, 1, 1) = "þ" Or Mid(s, 1, 1) = "ð" Or Mid(s, 1, 1) = "ç" Then
            NotIsSes = True
        Else
            NotIsSes = True
        End If
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Selects all of the converted text. The output box itself is not changed.
        TextBoxEnced.SelectAll()
    End Sub
End Class
