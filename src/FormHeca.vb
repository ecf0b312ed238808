''' <summary>
''' Expands a pattern typed in TextBox3 into every concrete string it stands for and lists the
''' results in ListHeca. Each "*", "-" or "?" is replaced, leftmost first, by the entries HerfSes(1
''' to 9), HerfNotSes(1 to 23) or both, recursively until no wildcard is left, so "a*-" gives 9 × 23
''' = 207 items. The letter and wildcard buttons insert their character at the caret to help build
''' the pattern. Other buttons show the result count or save the list to a file that is shown in
''' TextBox1 and opened in Notepad.
''' </summary>
Public Class FormHeca

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' starline only appends, so the list is cleared first to keep an earlier pattern's results
        ' out of the new run.
        ListHeca.Items.Clear()
        starline(TextBox3.Text)
    End Sub
    ''' <summary>
    ''' Each call expands only the first wildcard it finds and recurses on every substitution, so
    ''' only strings with no wildcard reach the list. An empty pattern has no wildcard and is added
    ''' as one empty item, and "??" yields 32 × 32 = 1024 items.
    ''' </summary>
    Private Sub starline(ByVal heca As String)
        Dim loc, i, strlen As Integer

        If InStr(heca, "*") = 0 And InStr(heca, "-") = 0 And InStr(heca, "?") = 0 Then
            ListHeca.Items.Add(heca)
        Else
            strlen = Len(heca)
            For loc = 1 To strlen
                If Mid(heca, loc, 1) = "*" Then
                    For i = 1 To 9
                        ' Mid(heca, 1, loc - 1) is the prefix (empty when loc is 1), and Mid(heca,
                        ' loc + 1, Len(heca)) is the rest, since the length only has to be large
                        ' enough. For "a*b", loc is 2, giving "a" & HerfSes(i) & "b".
                        starline(Mid(heca, 1, loc - 1) & HerfSes(i) & Mid(heca, loc + 1, Len(heca)))
                    Next
                    ' Later wildcards are already expanded by the recursive calls, so letting the
                    ' loop continue would expand them again and duplicate results.
                    Exit Sub
                End If
                If Mid(heca, loc, 1) = "-" Then
                    For i = 1 To 23
                        starline(Mid(heca, 1, loc - 1) & HerfNotSes(i) & Mid(heca, loc + 1, Len(heca)))
                    Next
                    Exit Sub
                End If
                ' "?" takes both tables, so its results list all 9 HerfSes substitutions before
                ' the 23 HerfNotSes ones.
                If Mid(heca, loc, 1) = "?" Then
                    For i = 1 To 9
                        starline(Mid(heca, 1, loc - 1) & HerfSes(i) & Mid(heca, loc + 1, Len(heca)))
                    Next
                    For i = 1 To 23
                        starline(Mid(heca, 1, loc - 1) & HerfNotSes(i) & Mid(heca, loc + 1, Len(heca)))
                    Next
                    Exit Sub
                End If
            Next
        End If
    End Sub

    Private Sub Button11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.Click
        MsgBox(ListHeca.Items.Count)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim i As Integer
            TextBox1.Text = ""
            ' The relative path resolves against the current directory, and the writer overwrites
            ' any earlier file, one list item per line.
            Dim sw As New IO.StreamWriter("TuranDur.txt")
            For i = 0 To ListHeca.Items.Count - 1
                sw.WriteLine(ListHeca.Items(i).ToString)
            Next
            sw.Close()

            ' Reading the file back makes TextBox1 show exactly what was written.
            Dim sr As New IO.StreamReader("TuranDur.txt")
            TextBox1.Text = sr.ReadToEnd
            sr.Close()
            ' CurDir() gives the same directory the relative path used, so Notepad opens the file
            ' just written.
            Shell("c:\windows\system32\notepad.exe " & CurDir() & "\TuranDur.txt", vbNormalFocus)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub HelpMeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMeToolStripMenuItem.Click
        MessageBox.Show("*=a, o, i, ", _
      "Yardim", MessageBoxButtons.OK, _
      MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, _
      MessageBoxOptions.RightAlign, True)
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub

    Private Sub FormHeca_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The labels show uppercase forms, while the click handlers insert the lowercase
        ' character.
        ButtonEE.Text = UCase("ə"c)
        ButtonSS.Text = UCase("ş"c)
        ButtonCC.Text = UCase("ç"c)
        ButtonGG.Text = UCase("ğ"c)
        ButtonOO.Text = UCase("ö"c)
        ButtonUU.Text = UCase("ü"c)
        ButtonII.Text = UCase("ı"c)
        ' Enter in the form runs the expansion through Button10.
        Me.AcceptButton = Button10
    End Sub

    Private Sub ButtonEE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEE.Click
        Dim strIlk, strSon As String
        Dim loc As Integer
        loc = TextBox3.SelectionStart
        ' strIlk is the first SelectionStart characters, and is empty when the caret is at the
        ' start.
        strIlk = Mid(TextBox3.Text, 1, TextBox3.SelectionStart)
        ' The requested length is one more than what remains, which Mid accepts and simply stops
        ' at the end. Selected text is kept, so the character goes in before it and nothing is
        ' replaced.
        strSon = Mid(TextBox3.Text, TextBox3.SelectionStart + 1, Len(TextBox3.Text) - TextBox3.SelectionStart + 1)
        ' For "ab" with the caret at 1, this gives "a" & "ə" & "b".
        TextBox3.Text = strIlk & "ə" & strSon
        ' Assigning Text moves the caret, so it is put back just after the inserted character.
        ' Focus then returns to the box so typing can go on.
        TextBox3.SelectionStart = loc + 1
        TextBox3.Focus()
    End Sub

    Private Sub ButtonSS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSS.Click
        Dim strIlk, strSon As String
        Dim loc As Integer
        loc = TextBox3.SelectionStart
        strIlk = Mid(TextBox3.Text, 1, TextBox3.SelectionStart)
        strSon = Mid(TextBox3.Text, TextBox3.SelectionStart + 1, Len(TextBox3.Text) - TextBox3.SelectionStart + 1)
        ' Same caret insertion as ButtonEE_Click, with "ş".
        TextBox3.Text = strIlk & "ş" & strSon
        TextBox3.SelectionStart = loc + 1
        TextBox3.Focus()
    End Sub

    Private Sub ButtonCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCC.Click
        Dim strIlk, strSon As String
        Dim loc As Integer
        loc = TextBox3.SelectionStart
        strIlk = Mid(TextBox3.Text, 1, TextBox3.SelectionStart)
        strSon = Mid(TextBox3.Text, TextBox3.SelectionStart + 1, Len(TextBox3.Text) - TextBox3.SelectionStart + 1)
        ' Same caret insertion, with "ç".
        TextBox3.Text = strIlk & "ç" & strSon
        TextBox3.SelectionStart = loc + 1
        TextBox3.Focus()
    End Sub

    Private Sub ButtonGG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGG.Click
        Dim strIlk, strSon As String
        Dim loc As Integer
        loc = TextBox3.SelectionStart
        strIlk = Mid(TextBox3.Text, 1, TextBox3.SelectionStart)
        strSon = Mid(TextBox3.Text, TextBox3.SelectionStart + 1, Len(TextBox3.Text) - TextBox3.SelectionStart + 1)
        ' Same caret insertion, with "ğ".
        TextBox3.Text = strIlk & "ğ" & strSon
        TextBox3.SelectionStart = loc + 1
        TextBox3.Focus()
    End Sub

    Private Sub ButtonOO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOO.Click
        Dim strIlk, strSon As String
        Dim loc As Integer
        loc = TextBox3.SelectionStart
        strIlk = Mid(TextBox3.Text, 1, TextBox3.SelectionStart)
        strSon = Mid(TextBox3.Text, TextBox3.SelectionStart + 1, Len(TextBox3.Text) - TextBox3.SelectionStart + 1)
        ' Same caret insertion, with "ö".
        TextBox3.Text = strIlk & "ö" & strSon
        TextBox3.SelectionStart = loc + 1
        TextBox3.Focus()
    End Sub

    Private Sub ButtonUU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUU.Click
        Dim strIlk, strSon As String
        Dim loc As Integer
        loc = TextBox3.SelectionStart
        strIlk = Mid(TextBox3.Text, 1, TextBox3.SelectionStart)
        strSon = Mid(TextBox3.Text, TextBox3.SelectionStart + 1, Len(TextBox3.Text) - TextBox3.SelectionStart + 1)
        ' Same caret insertion, with "ü".
        TextBox3.Text = strIlk & "ü" & strSon
        TextBox3.SelectionStart = loc + 1
        TextBox3.Focus()
    End Sub

    Private Sub ButtonII_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonII.Click
        Dim strIlk, strSon As String
        Dim loc As Integer
        loc = TextBox3.SelectionStart
        strIlk = Mid(TextBox3.Text, 1, TextBox3.SelectionStart)
        strSon = Mid(TextBox3.Text, TextBox3.SelectionStart + 1, Len(TextBox3.Text) - TextBox3.SelectionStart + 1)
        ' Same caret insertion, with "ı".
        TextBox3.Text = strIlk & "ı" & strSon
        TextBox3.SelectionStart = loc + 1
        TextBox3.Focus()
    End Sub

    Private Sub ButtonsTAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonsTAR.Click
        Dim strIlk, strSon As String
        Dim loc As Integer
        loc = TextBox3.SelectionStart
        strIlk = Mid(TextBox3.Text, 1, TextBox3.SelectionStart)
        strSon = Mid(TextBox3.Text, TextBox3.SelectionStart + 1, Len(TextBox3.Text) - TextBox3.SelectionStart + 1)
        ' Inserts the "*" wildcard that starline fills from HerfSes.
        TextBox3.Text = strIlk & "*" & strSon
        TextBox3.SelectionStart = loc + 1
        TextBox3.Focus()
    End Sub

    Private Sub ButtonLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLine.Click
        Dim strIlk, strSon As String
        Dim loc As Integer
        loc = TextBox3.SelectionStart
        strIlk = Mid(TextBox3.Text, 1, TextBox3.SelectionStart)
        strSon = Mid(TextBox3.Text, TextBox3.SelectionStart + 1, Len(TextBox3.Text) - TextBox3.SelectionStart + 1)
        ' Inserts the "-" wildcard that starline fills from HerfNotSes.
        TextBox3.Text = strIlk & "-" & strSon
        TextBox3.SelectionStart = loc + 1
        TextBox3.Focus()
    End Sub

    Private Sub ButtonQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQ.Click
        Dim strIlk, strSon As String
        Dim loc As Integer
        loc = TextBox3.SelectionStart
        strIlk = Mid(TextBox3.Text, 1, TextBox3.SelectionStart)
        strSon = Mid(TextBox3.Text, TextBox3.SelectionStart + 1, Len(TextBox3.Text) - TextBox3.SelectionStart + 1)
        ' Inserts the "?" wildcard that starline fills from both tables.
        TextBox3.Text = strIlk & "?" & strSon
        TextBox3.SelectionStart = loc + 1
        TextBox3.Focus()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Show opens the form's default instance without blocking this form.
        FormAbout.Show()
    End Sub
End Class
