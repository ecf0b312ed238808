Imports System.IO
Imports Mono.Data.Sqlite

Public Class DatabaseTests

    ''' <summary>Writes the test copy of DataBase.mdb where the forms read it.</summary>
    Friend Shared Sub WriteDatabase(ParamArray rows As Object())
        ' Deleting the old file first gives each test a fresh table. File.Delete does not throw
        ' when the file is missing. The OleDbConnection here opens with FailIfMissing, so the file
        ' must exist before any form opens it.
        Dim file = Path.Combine(Path.GetDirectoryName(GetType(FormDinle).Assembly.Location), "DataBase.mdb")
        IO.File.Delete(file)
        ' This connection has no FailIfMissing, so SQLite creates the file.
        Using connection As New SqliteConnection("Data Source=" & file)
            connection.Open()
            ' Heca holds the syllable text and Ses holds its recording. BLOB lets a byte array
            ' come back unchanged.
            Using command As New SqliteCommand("CREATE TABLE TableSes (Heca TEXT, Ses BLOB)", connection)
                command.ExecuteNonQuery()
            End Using
            ' Rows come in pairs: an even index is a syllable and the next index is its recording.
            ' For example, ("ki", {1}, "tab", {2}) inserts two rows, at i = 0 and i = 2. An odd
            ' count throws at rows(i + 1).
            For i = 0 To rows.Length - 1 Step 2
                Using command As New SqliteCommand("INSERT INTO TableSes VALUES (?, ?)", connection)
                    ' The parameters have no names, so they bind to the "?" marks by position.
                    command.Parameters.Add(New SqliteParameter With {.Value = rows(i)})
                    command.Parameters.Add(New SqliteParameter With {.Value = rows(i + 1)})
                    command.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ''' <summary>
    ''' DoEvents lets the child's Load run before it is looked up. Single throws if there is no
    ''' child of type T or more than one, so this suits only forms the start screen does not open
    ''' itself.
    ''' </summary>
    Private Shared Function Open(Of T As Form)(ByVal main As FormMdiStart, ByVal item As ToolStripMenuItem) As T
        main.Show()
        item.PerformClick()
        Application.DoEvents()
        Return main.MdiChildren.OfType(Of T)().Single()
    End Function

    Private Shared Function Syllables(ByVal f As FormHecalar) As String()
        ' Reads the Heca column of the grid's DataTable in row order, so the assertions check what
        ' the form loaded.
        Return CType(f.DataGridUnit.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Heca"))).ToArray()
    End Function

    <Fact>
    Public Sub HecalarListsAndSearchesTheTable()
        ' A lone space is a syllable like any other, and all three rows come back in insert order.
        WriteDatabase("ki", {1}, "tab", {2}, " ", {3})
        Using main As New FormMdiStart
            Dim f = Open(Of FormHecalar)(main, main.HecalarToolStripMenuItem)
            Assert.Equal({"ki", "tab", " "}, Syllables(f))
            Assert.True(f.TimerSetColor.Enabled)

            ' The padded text still finds only "tab", so the search compares trimmed text. The
            ' empty search that follows brings back every row.
            f.TextBoxHeca.Text = " tab "
            f.ButtonSearch.PerformClick()
            Assert.Equal({"tab"}, Syllables(f))
            Assert.Equal("انجام شد", f.ErrorProviderAccept.GetError(f.ButtonSearch))

            f.TextBoxHeca.Text = ""
            f.ButtonSearch.PerformClick()
            Assert.Equal(3, Syllables(f).Length)
        End Using
    End Sub

    <Fact>
    Public Sub HecalarButtonsRunTheirStatementsAndShowTheirHints()
        WriteDatabase("ki", {1}, "tab", {2})
        Using main As New FormMdiStart
            Dim f = Open(Of FormHecalar)(main, main.HecalarToolStripMenuItem)

            f.TextBoxHeca.Text = ""
            ' With an empty text box the required-field hint appears on ErrorProviderMe.
            f.ButtonAdd.PerformClick()
            Assert.Equal("باید تمامی فیلدهای علامت دار را وارد کنید", f.ErrorProviderMe.GetError(f.ButtonAdd))

            f.TextBoxHeca.Text = "sa"
            f.ButtonAdd.PerformClick()
            ' The hint carries the database's error text, and the grid keeps its two rows. A
            ' rejected statement therefore shows its message instead of throwing.
            Assert.Contains("1 values", f.ErrorProviderMe.GetError(f.ButtonAdd))
            Assert.Equal(2, Syllables(f).Length)

            ' Update renames the syllable picked in the grid to the text box's.
            f.DataGridUnit.CurrentRowIndex = 1
            ' Row index 1 is "tab", which becomes "tap".
            f.TextBoxHeca.Text = "tap"
            f.ButtonUpdate.PerformClick()
            Assert.Equal("انجام شد", f.ErrorProviderAccept.GetError(f.ButtonUpdate))
            Assert.Equal({"ki", "tap"}, Syllables(f))

            f.TextBoxHeca.Text = "ki"
            ' Delete matches the text box's syllable. On success it clears the error hint and sets
            ' only the accept hint.
            f.ButtonDelete.PerformClick()
            Assert.Equal("انجام شد", f.ErrorProviderAccept.GetError(f.ButtonDelete))
            Assert.Equal("", f.ErrorProviderMe.GetError(f.ButtonDelete))
            Assert.Equal({"tap"}, Syllables(f))

            ' Print reports through ErrorProviderAccept and leaves ErrorProviderMe empty.
            f.ButtonPrint.PerformClick()
            Assert.Equal("درست", f.ErrorProviderAccept.GetError(f.ButtonPrint))
            Assert.Equal("", f.ErrorProviderMe.GetError(f.ButtonPrint))
        End Using
    End Sub

    ''' <summary>Runs Dinle on the text and returns the recordings that winmm's stand-in played.</summary>
    Private Shared Function Played(ByVal main As FormMdiStart, ByVal text As String) As Byte()()
        ' A fresh random folder per call keeps recordings from earlier calls out of the count.
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Environment.SetEnvironmentVariable("TURKSPEAK_SOUND_DIR", folder)
        Try
            Dim f = Open(Of FormDinle)(main, main.DeToolStripMenuItem)
            f.TextBoxString.Text = text
            f.ButtonDinle.PerformClick()
        Finally
            ' Clearing the variable in Finally keeps later code from writing into this folder,
            ' even when the click throws.
            Environment.SetEnvironmentVariable("TURKSPEAK_SOUND_DIR", Nothing)
        End Try
        ' Files are read back as 1.wav, 2.wav and so on up to the file count, so the array is in
        ' play order. A gap in the numbering throws FileNotFoundException.
        Return Enumerable.Range(1, Directory.GetFiles(folder).Length).Select(Function(i) File.ReadAllBytes(Path.Combine(folder, i & ".wav"))).ToArray()
    End Function

    <Fact>
    Public Sub DinleConvertsAndPlaysEachSyllableWithAPauseBetweenWords()
        ' The " " row holds the recording used for the pause between words.
        WriteDatabase("ki", New Byte() {1, 2, 3}, "tab", New Byte() {4, 5}, "ev", New Byte() {6}, " ", New Byte() {0, 9})
        Using main As New FormMdiStart
            ' Started in a folder it may not write to, as a drive root is for a normal user.
            Dim folder = Environment.CurrentDirectory
            ' Nothing can be written under /proc, so playback must not depend on the current
            ' directory.
            Environment.CurrentDirectory = "/proc"
            Dim sounds = Played(main, "kitab ev")
            Environment.CurrentDirectory = folder
            ' "kitab ev" plays ki, tab, the space recording, ev, then the space recording again:
            ' five sounds, with a pause after each word including the last.
            Assert.Equal({New Byte() {1, 2, 3}, New Byte() {4, 5}, New Byte() {0, 9}, New Byte() {6}, New Byte() {0, 9}}, sounds)
            Dim f = main.MdiChildren.OfType(Of FormDinle)().Single()
            Assert.Equal(" کیتاب او ", f.TextBoxEnced.Text)
            ' The progress bar ends full at a maximum of 1.
            Assert.Equal(1, f.ProgressBar1.Value)
            Assert.Equal(1, f.ProgressBar1.Maximum)
        End Using
    End Sub

    <Fact>
    Public Sub DinleSkipsASyllableThatHasNoRecording()
        ' "ki" has no row, so only tab and the trailing pause play, and no error is raised.
        WriteDatabase("tab", New Byte() {4, 5}, " ", New Byte() {0, 9})
        Using main As New FormMdiStart
            Assert.Equal({New Byte() {4, 5}, New Byte() {0, 9}}, Played(main, "kitab"))
        End Using
    End Sub

End Class
