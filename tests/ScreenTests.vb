Imports System.IO

Public Class ScreenTests

    ''' <summary>
    ''' The form is shown without an MDI parent. DoEvents lets its Load run before the test reads
    ''' it.
    ''' </summary>
    Private Shared Function Shown(Of T As {Form, New})() As T
        Dim f As New T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub ResearchScreenExpandsPatternsInLetterOrder()
        Using f = Shown(Of FormHeca)()
            f.TextBox3.Text = "*-"
            f.Button10.PerformClick()
            ' "*" runs over the 9 vowels and "-" over 23 consonants, giving 207 items. Item 23
            ' starts the second vowel, and item 206, "əğ", pairs the last vowel with the last
            ' consonant.
            Assert.Equal(9 * 23, f.ListHeca.Items.Count)
            Assert.Equal({"aq", "ar"}, {f.ListHeca.Items(0), f.ListHeca.Items(1)})
            Assert.Equal("uq", f.ListHeca.Items(23))
            Assert.Equal("əğ", f.ListHeca.Items(206))

            f.TextBox3.Text = "?"
            f.Button10.PerformClick()
            ' "?" lists the 9 vowels at indexes 0 to 8, then the 23 consonants starting with q.
            Assert.Equal(32, f.ListHeca.Items.Count)
            Assert.Equal({"ə", "q"}, {f.ListHeca.Items(8), f.ListHeca.Items(9)})

            f.TextBox3.Text = "kitab"
            f.Button10.PerformClick()
            ' Text with no pattern marks comes back as the only item.
            Assert.Equal({"kitab"}, f.ListHeca.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub ResearchScreenWritesListToTuranDurAndShowsIt()
        Using f = Shown(Of FormHeca)()
            f.TextBox3.Text = "k*"
            f.Button10.PerformClick()
            ' The list is written to TuranDur.txt in the current directory, one item per line with
            ' a trailing newline, and the same text is shown in TextBox1.
            f.Button1.PerformClick()
            Dim expected = String.Join(Environment.NewLine, f.ListHeca.Items.Cast(Of String)()) & Environment.NewLine
            Assert.Equal(expected, File.ReadAllText("TuranDur.txt"))
            Assert.Equal(expected, f.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LetterButtonsInsertAtTheCaret()
        Using f = Shown(Of FormHeca)()
            f.TextBox3.Text = "abc"
            f.TextBox3.SelectionStart = 1
            ' Each button inserts at the caret and moves it past the insert. ButtonEE inserts
            ' lowercase ə despite its "Ə" caption, and ButtonQ inserts the "?" pattern mark.
            f.ButtonEE.PerformClick()
            f.ButtonQ.PerformClick()
            Assert.Equal("aə?bc", f.TextBox3.Text)
            Assert.Equal(3, f.TextBox3.SelectionStart)
            Assert.Equal("Ə", f.ButtonEE.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RecordConvertsLatinToArabicScript()
        Using f = Shown(Of FormRecord)()
            f.TextKeleme.Text = "kitab"
            Assert.Equal(" کیتاب ", f.TextBoxEnced.Text)
        End Using
    End Sub

    <Fact>
    Public Sub QosmaShowsTextAndMetre()
        Using f = Shown(Of FormQosma)()
            f.TextKeleme.Text = "kitab"
            Assert.Equal(" کیتاب " & vbCrLf, f.TextBoxEnced.Text)
            Assert.Equal("--U" & vbCrLf, f.TextBox2.Text)

            ' Enter gives "\n" here; each line keeps its own metre.
            f.TextKeleme.Text = "aile" & vbLf & "ast kə"
            Assert.Equal("--U" & vbCrLf & "-UU" & vbCrLf, f.TextBox2.Text)
        End Using
    End Sub

End Class
