' Reads typed text aloud as a series of recorded sound clips. Letter buttons insert special
' characters into the input box, and the listen button splits the text into words and each word
' into chunks of one to three characters. Each chunk is looked up as a Heca key in TableSes of
' DataBase.mdb, and its stored WAV bytes are written to a temp file and played. Its ConvertEbced
' result is appended to the output box. The Load handler must set the connection string before
' anything plays, and moving the pointer over the stop button ends playback after the current
' word.
Imports System.IO

Public Class FormDinle
    Private Declare Function sndSound Lib "winmm.dll" Alias "sndPlaySoundA" (ByVal lpszSoundName As String, ByVal uFlags As Integer) As Integer
    Dim lSound As Integer
    Dim Command As New OleDb.OleDbCommand
    Dim Connection As New OleDb.OleDbConnection

    ''' <summary>
    ''' Each letter button appends its character to the end of the text, not at the caret, then
    ''' refocuses the box and moves the caret to the end so typing continues after the inserted
    ''' letter.
    ''' </summary>
    Private Sub ButtonI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonI.Click
        TextBoxString.Text = TextBoxString.Text & "ı"
        TextBoxString.Focus()
        TextBoxString.SelectionStart = Len(TextBoxString.Text)
    End Sub

    Private Sub ButtonU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonU.Click
        TextBoxString.Text = TextBoxString.Text & "ü"
        TextBoxString.Focus()
        TextBoxString.SelectionStart = Len(TextBoxString.Text)
    End Sub

    Private Sub ButtonO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonO.Click
        TextBoxString.Text = TextBoxString.Text & "ö"
        TextBoxString.Focus()
        TextBoxString.SelectionStart = Len(TextBoxString.Text)
    End Sub

    Private Sub ButtonG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonG.Click
        TextBoxString.Text = TextBoxString.Text & "ğ"
        TextBoxString.Focus()
        TextBoxString.SelectionStart = Len(TextBoxString.Text)
    End Sub

    Private Sub ButtonC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonC.Click
        TextBoxString.Text = TextBoxString.Text & "ç"
        TextBoxString.Focus()
        TextBoxString.SelectionStart = Len(TextBoxString.Text)
    End Sub

    Private Sub ButtonS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonS.Click
        TextBoxString.Text = TextBoxString.Text & "ş"
        TextBoxString.Focus()
        TextBoxString.SelectionStart = Len(TextBoxString.Text)
    End Sub

    Private Sub ButtonE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE.Click
        TextBoxString.Text = TextBoxString.Text & "ə"
        TextBoxString.Focus()
        TextBoxString.SelectionStart = Len(TextBoxString.Text)
    End Sub
    ''' <summary>
    ''' Stop flag: set to 1 from the stop button's mouse-move handler, reset to 0 at the start of
    ''' each run, and checked only after a whole word has played.
    ''' </summary>
    Dim dur As Integer
    Private Sub ButtonDinle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDinle.Click
        Dim i As Short = 0
        dur = 0
        TextBoxEnced.Text = " "
        ' Splitting on single spaces turns consecutive spaces into empty words; these skip the
        ' inner loop but still play and append a space.
        Dim op As Object = Split(TextBoxString.Text, " ", -1, CompareMethod.Text)
        ProgressBar1.Minimum = 0
        ' The bar counts words by index: Maximum is the last index, and Value becomes each word's
        ' index once that word finishes.
        ProgressBar1.Maximum = UBound(op)
        For i = LBound(op) To UBound(op)
            Dim j As Short = 1
            Do While j <= Len(op(i))
                ' Up to four characters from position j are classified with IsSes (S) and NotIsSes
                ' (N) to pick a chunk length, and the first matching branch wins: S N S takes 1, S
                ' N N takes 2, N S N S takes 2, N S N N takes 3, N S S takes 2, S S takes 1,
                ' anything else takes 1. For example a word classified N S N N becomes one
                ' 3-character chunk. And does not short-circuit, so every test in a condition is
                ' evaluated.
                If IsSes(Mid(op(i), j, 1)) And NotIsSes(Mid(op(i), j + 1, 1)) And IsSes(Mid(op(i), j + 2, 1)) = True Then
                    HecaDiyis(Trim(Mid(op(i), j, 1)))
                    TextBoxEnced.Text = TextBoxEnced.Text & ConvertEbced(Trim(Mid(op(i), j, 1)))
                    j += 1
                ElseIf IsSes(Mid(op(i), j, 1)) And NotIsSes(Mid(op(i), j + 1, 1)) And NotIsSes(Mid(op(i), j + 2, 1)) Then
                    HecaDiyis(Trim(Mid(op(i), j, 2)))
                    TextBoxEnced.Text = TextBoxEnced.Text & ConvertEbced(Trim(Mid(op(i), j, 2)))
                    j += 2
                ElseIf NotIsSes(Mid(op(i), j, 1)) And IsSes(Mid(op(i), j + 1, 1)) And NotIsSes(Mid(op(i), j + 2, 1)) And IsSes(Mid(op(i), j + 3, 1)) Then
                    HecaDiyis(Trim(Mid(op(i), j, 2)))
                    TextBoxEnced.Text = TextBoxEnced.Text & ConvertEbced(Trim(Mid(op(i), j, 2)))
                    j += 2
                ElseIf NotIsSes(Mid(op(i), j, 1)) And IsSes(Mid(op(i), j + 1, 1)) And NotIsSes(Mid(op(i), j + 2, 1)) And NotIsSes(Mid(op(i), j + 3, 1)) Then
                    HecaDiyis(Trim(Mid(op(i), j, 3)))
                    TextBoxEnced.Text = TextBoxEnced.Text & ConvertEbced(Trim(Mid(op(i), j, 3)))
                    j += 3
                ElseIf NotIsSes(Mid(op(i), j, 1)) And IsSes(Mid(op(i), j + 1, 1)) And IsSes(Mid(op(i), j + 2, 1)) Then
                    HecaDiyis(Trim(Mid(op(i), j, 2)))
                    TextBoxEnced.Text = TextBoxEnced.Text & ConvertEbced(Trim(Mid(op(i), j, 2)))
                    j += 2
                ElseIf IsSes(Mid(op(i), j, 1)) And IsSes(Mid(op(i), j + 1, 1)) = True Then
                    HecaDiyis(Trim(Mid(op(i), j, 1)))
                    TextBoxEnced.Text = TextBoxEnced.Text & ConvertEbced(Trim(Mid(op(i), j, 1)))
                    j += 1
                Else
                    HecaDiyis(Trim(Mid(op(i), j, 1)))
                    TextBoxEnced.Text = TextBoxEnced.Text & ConvertEbced(Trim(Mid(op(i), j, 1)))
                    j += 1
                End If
            Loop
            ' After each word a space is played, looked up as the key " ", and appended to the
            ' output.
            HecaDiyis(" ")
            TextBoxEnced.Text = TextBoxEnced.Text & " "
            ProgressBar1.Value = i
            ' Leaving here skips the remaining words and leaves the bar at the current word's
            ' index.
            If dur = 1 Then Exit Sub
        Next
    End Sub

    Private Sub HecaDiyis(ByVal heca As String)
        Dim Paused As Integer = 0
        Dim Looped As Integer = 0
        Dim SoundFlags As Integer = 0
        Dim WavFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "a.wav")
        ' Any failure in lookup, file writing or playback is swallowed, so that chunk is silently
        ' skipped and the caller carries on.
        Try
            ' The leftover file must go because the FileStream below uses CreateNew, which throws
            ' if the file exists; a failed delete is ignored here.
            If System.IO.File.Exists(WavFile) Then
                Try
                    Kill(WavFile)
                Catch ex As Exception

                End Try

            End If
            If Connection.State = ConnectionState.Closed Then Connection.Open()
            Command.Connection = Connection
            Command.Parameters.Clear()
            ' The single positional parameter fills the ? placeholder in both queries below.
            Command.Parameters.AddWithValue("Heca", heca)
            Command.CommandText = "SELECT count(ses) FROM TableSes where Heca=?"
            ' The clip is fetched only when exactly one row matches, so zero or several matches
            ' play nothing for this chunk.
            If Command.ExecuteScalar = 1 Then
                Command.CommandText = "SELECT ses FROM TableSes where Heca=?"
                Dim Buffer As Byte() = Command.ExecuteScalar
                Dim stream As New System.IO.FileStream(WavFile, IO.FileMode.CreateNew, IO.FileAccess.Write, IO.FileShare.Write)
                stream.Write(Buffer, 0, Buffer.Length)
                stream.Close()
                ' With all flags zero, sndPlaySound plays synchronously, so it returns after the
                ' clip ends and the file can be deleted at once.
                lSound = sndSound(WavFile, SoundFlags Or Looped Or Paused)
                Kill(WavFile)
            End If
        Catch err As Exception
        End Try
        ' The connection is closed after every syllable and reopened on the next call.
        Connection.Close()

    End Sub
    Private Sub FormDinle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Uses the Jet OLE DB provider, with the database file expected in the application's
        ' directory.
        Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Application.Info.DirectoryPath & "\DataBase.mdb;Persist Security Info=False"
    End Sub

    Private Sub ButtonStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStop.Click

    End Sub

    ''' <summary>
    ''' Moving the pointer over the stop button is what sets the stop flag; the click handler does
    ''' nothing.
    ''' </summary>
    Private Sub ButtonStop_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonStop.MouseMove
        dur = 1
    End Sub
End Class
