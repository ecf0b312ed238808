' Maintains the records of one Access table through a form that opens in the top-left corner of
' its MDI parent, with a grid, a single text box and seven buttons. One OLE DB command, adapter
' and connection are shared by every handler. Add, Delete, Update and Search each rebuild the
' command text and parameters, run the command, then refill the shared DataSet and rebind the
' grid. Two ErrorProviders show a failure mark or a success mark beside a button, and
' TimerErrorClear wipes them on its next tick. A second timer blinks a border around the control
' held in the Control field, and each GotFocus handler erases that border before moving Control to
' the newly focused control.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb

Public Class FormHecalar


    ''' <summary>
    ''' Shared by all handlers. Each handler overwrites CommandText and clears Parameters before it
    ''' adds its own, so every OLE DB "?" placeholder only ever sees the values added in the current
    ''' handler, in the order they are added.
    ''' </summary>
    Dim Command As New OleDb.OleDbCommand
    Dim Connection As New OleDb.OleDbConnection
    Dim DataAdapter As New OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Backs the grid. Every successful write and every search clears it and fills it again, and
    ''' the grid is then rebound to Tables(0).
    ''' </summary>
    Dim DataSetUnit As New DataSet
    ''' <summary>
    ''' Set once in Load, and only after the first Fill succeeds. Every SQL statement concatenates
    ''' it, so if Load fails before that point, later statements read "SELECT * FROM " followed by
    ''' nothing.
    ''' </summary>
    Dim TableName As String
    ''' <summary>
    ''' Blink phase for TimerSetColor. At 0 the next tick draws the red border and sets 1; at 1 it
    ''' draws the background-colored border and sets 0.
    ''' </summary>
    Dim SetClear As Integer = 0
    ''' <summary>
    ''' The control that currently carries the blinking border. TimerSetColor and every GotFocus
    ''' handler read Control.Parent, so it must hold a parented control before either runs.
    ''' </summary>
    Dim Control As Object
    Private SetPen As New System.Drawing.Pen(Color.Red, 4)
    ''' <summary>
    ''' The color is overwritten with the parent's BackColor before every use, so CornflowerBlue is
    ''' never what gets drawn.
    ''' </summary>
    Private ClearPen As New System.Drawing.Pen(Color.CornflowerBlue, 4)


    Private Sub FormHecalar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'set form location to top left of MDI and Set size 
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Me.Top = 0
        Me.Left = 0
        Me.Height = MdiParent.Height - 87 - 22
        Me.Width = MdiParent.Width - 12
        'set_initial control for timer set_clear color
        Control = TextBoxHeca
        TimerSetColor.Start()


        Dim ConnString As String
        Try
            ' The database file is DataBase.mdb in the application's own directory, opened through
            ' the Jet 4.0 provider.
            ConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Application.Info.DirectoryPath & "\DataBase.mdb;Persist Security Info=False"
            Connection.ConnectionString = ConnString
            Command.Connection = Connection
            Command.CommandText = "SELECT * FROM Tableses"
            DataAdapter.SelectCommand = Command
            DataSetUnit.Tables.Clear()

            ' No table mappings exist yet, so the grid first shows the source column names. Fill
            ' opens and closes the connection itself when it finds it closed.
            DataAdapter.Fill(DataSetUnit, "Tableses")
            DataGridUnit.DataSource = DataSetUnit.Tables(0)

            TableName = "Tableses"

            Connection.ConnectionString = ConnString

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        ' Reads the whole table into a local DataSet that the grid never sees. The success mark is
        ' set before the Try, and the Catch replaces it with the error.
        Dim DataSetChapterRead As New DataSet
        ErrorProviderMe.SetError(ButtonPrint, "")
        ErrorProviderAccept.SetError(ButtonPrint, "درست")

        ''''''''''''''''''''''''''''''''''
        ' Get the data.
        ''''''''''''''''''''''''''''''''''''
        Try
            DataSetChapterRead.Clear()
            DataSetChapterRead.Tables.Clear()
            ' Removes any column mappings installed by Add, Delete or Update, so this read keeps
            ' the source column names.
            DataAdapter.TableMappings.Clear()

            Command.Connection = Connection
            Command.Parameters.Clear()
            Command.CommandText = "SELECT * FROM " & TableName & " "
            DataAdapter.SelectCommand = Command

            DataAdapter.Fill(DataSetChapterRead, "Tableses")

            ' The timer starts only on success, so an error mark stays until a later action starts
            ' the timer.
            TimerErrorClear.Enabled = True
        Catch ex As Exception
            ErrorProviderAccept.SetError(ButtonPrint, "")
            ErrorProviderMe.SetError(ButtonPrint, ex.Message)
            ErrorProviderAccept.SetError(ButtonPrint, "")

        End Try
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        '''''''''''''''''''''''
        ' cancel 
        '''''''''''''''''''''''

        Me.Close()
    End Sub

    ''' <summary>
    ''' Clearing the text raises TextChanged, which shows the empty-code error mark beside the text
    ''' box.
    ''' </summary>
    Private Sub ButtonRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRefresh.Click
        '''''''''''''''''''''''''
        ' for reload default values for add new Record
        '''''''''''''''''''''''''
        TextBoxHeca.Text = ""

    End Sub


    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        '''''''''''''''''''''''''''''''''
        ' delete One Record
        '''''''''''''''''''''''''''''''''
        If (TextBoxHeca.Text = "") Then
            TimerErrorClear.Enabled = True
            ErrorProviderMe.SetError(Me.ButtonDelete, "کد فرمول را برای حذف وارد کنید")
            Exit Sub
        End If

        ''''''''''''''''''''''''
        ' toset odbc sql command
        ''''''''''''''''''''''''
        Command.Connection = Connection
        Command.CommandText = "DELETE FROM " & TableName & " "
        ' OLE DB binds "?" placeholders by position, not by name. The "@Heca" name is ignored, and
        ' the order of AddWithValue calls must match the order of the "?" marks.
        Command.CommandText = Command.CommandText & " where Heca = ?"
        Command.Parameters.Clear()
        Command.Parameters.AddWithValue("@Heca", TextBoxHeca.Text)

        ''''''''''''''''''''''''''''''''
        ' issue the command
        ''''''''''''''''''''''''''''''''
        Try
            ' Opens only when closed, because the Add and Delete handlers leave the connection
            ' open after they finish.
            If (Connection.State = ConnectionState.Closed) Then
                Connection.Open()
            End If
            Command.ExecuteNonQuery()
            ' Closed here so that the Fill below opens and closes it on its own.
            Connection.Close()
            ''''''''''''''''''''''''''''''''
            ' Get the data.
            ''''''''''''''''''''''''''''''''
            Command.Connection = Connection
            Command.Parameters.Clear()
            Command.CommandText = "SELECT * FROM " & TableName & " "
            DataAdapter.SelectCommand = Command


            ' Both the rows and the tables are cleared, so Fill creates a fresh table and
            ' Tables(0) is that new one.
            DataSetUnit.Clear()
            DataSetUnit.Tables.Clear()
            ' Renames the source columns Ses, UnitName and UnitValue to display headers. The table
            ' mapping's source name matches the "Tableses" passed to Fill. Columns not listed
            ' here, such as Heca, pass through under their source names by default.
            Dim MapUnitCode As New System.Data.Common.DataColumnMapping("Ses", "کد واحد ")
            Dim MapUnitName As New System.Data.Common.DataColumnMapping("UnitName", "نام واحد")
            Dim MapUnitValue As New System.Data.Common.DataColumnMapping("UnitValue", "مقدار")
            Dim DataTableMapping As New System.Data.Common.DataTableMapping("Tableses", "Tableses")

            DataTableMapping.ColumnMappings.Add(MapUnitCode)
            DataTableMapping.ColumnMappings.Add(MapUnitName)
            DataTableMapping.ColumnMappings.Add(MapUnitValue)

            DataAdapter.TableMappings.Clear()
            DataAdapter.TableMappings.Add(DataTableMapping)

            DataAdapter.Fill(DataSetUnit, "Tableses")
            DataGridUnit.DataSource = DataSetUnit.Tables(0)

            TimerErrorClear.Enabled = True
            ErrorProviderMe.SetError(Me.ButtonDelete, "")
            ErrorProviderAccept.SetError(Me.ButtonDelete, "انجام شد")

        Catch ex As SqlException
            TimerErrorClear.Enabled = True
            ErrorProviderMe.SetError(Me.ButtonDelete, ex.Message)
            ErrorProviderAccept.SetError(Me.ButtonDelete, "")
        Catch ex As Exception
            TimerErrorClear.Enabled = True
            ErrorProviderMe.SetError(Me.ButtonDelete, ex.Message)
            ErrorProviderAccept.SetError(Me.ButtonDelete, "")

        End Try
        ' Leaves the connection open after the handler, whether the delete succeeded or failed.
        If (Connection.State = ConnectionState.Closed) Then
            Connection.Open()
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////////////////////
    Private Sub TimerErrorClear_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerErrorClear.Tick
        ''''''''''''''''''''''''''
        ' for Clear error message
        ''''''''''''''''''''''''''

        ErrorProviderAccept.SetError(ButtonAdd, "")
        ErrorProviderAccept.SetError(ButtonDelete, "")
        ErrorProviderAccept.SetError(ButtonExit, "")
        ErrorProviderAccept.SetError(ButtonPrint, "")
        ErrorProviderAccept.SetError(ButtonRefresh, "")
        ErrorProviderAccept.SetError(ButtonSearch, "")
        ErrorProviderAccept.SetError(ButtonUpdate, "")
        ErrorProviderMe.SetError(ButtonAdd, "")
        ErrorProviderMe.SetError(ButtonDelete, "")
        ErrorProviderMe.SetError(ButtonExit, "")
        ErrorProviderMe.SetError(ButtonPrint, "")
        ErrorProviderMe.SetError(ButtonRefresh, "")
        ErrorProviderMe.SetError(ButtonSearch, "")
        ErrorProviderMe.SetError(ButtonUpdate, "")

        TimerErrorClear.Enabled = False

    End Sub

    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        ''''''''''''''''''''''''''''''''''''''''
        ' add New Record
        ''''''''''''''''''''''''''''''''''''''''

        If (TextBoxHeca.Text = "") Then
            ErrorProviderMe.SetError(Me.ButtonAdd, "باید تمامی فیلدهای علامت دار را وارد کنید")
            Exit Sub
        End If
        ''''''''''''''''''''''''
        ' toset odbc sql command
        ''''''''''''''''''''''''
        Command.Connection = Connection
        ' With no column list, the values are matched to the table's columns in their declared
        ' order. Here one "?" carries the text box value.
        Command.CommandText = "INSERT INTO " & TableName & " VALUES     ("

        Command.CommandText = Command.CommandText & "?)"
        Command.Parameters.Clear()
        Command.Parameters.AddWithValue("@Heca", TextBoxHeca.Text)

        ''''''''''''''''''''''''''''''''
        ' issue the command
        ''''''''''''''''''''''''''''''''
        Try
            If (Connection.State = ConnectionState.Closed) Then
                Connection.Open()
            End If
            ' The Fill below reuses the same mapping setup as Delete, so after an add the grid
            ' shows the display headers.
            Command.ExecuteNonQuery()
            Connection.Close()
            ''''''''''''''''''''''''''''''
            ' Get the data.
            ''''''''''''''''''''''''''''''
            Command.Connection = Connection
            Command.Parameters.Clear()
            Command.CommandText = "SELECT * FROM " & TableName & " "
            DataAdapter.SelectCommand = Command

            DataSetUnit.Clear()
            DataSetUnit.Tables.Clear()
            Dim MapUnitCode As New System.Data.Common.DataColumnMapping("Ses", "کد واحد ")
            Dim MapUnitName As New System.Data.Common.DataColumnMapping("UnitName", "نام واحد")
            Dim MapUnitValue As New System.Data.Common.DataColumnMapping("UnitValue", "مقدار")
            Dim DataTableMapping As New System.Data.Common.DataTableMapping("Tableses", "Tableses")

            DataTableMapping.ColumnMappings.Add(MapUnitCode)
            DataTableMapping.ColumnMappings.Add(MapUnitName)
            DataTableMapping.ColumnMappings.Add(MapUnitValue)

            DataAdapter.TableMappings.Clear()
            DataAdapter.TableMappings.Add(DataTableMapping)

            DataAdapter.Fill(DataSetUnit, "Tableses")
            DataGridUnit.DataSource = DataSetUnit.Tables(0)

            TimerErrorClear.Enabled = True
            ErrorProviderAccept.SetError(ButtonAdd, "درست")
            ErrorProviderMe.SetError(ButtonAdd, "")
        Catch ex As Exception
            ErrorProviderMe.SetError(ButtonAdd, ex.Message)
            ErrorProviderAccept.SetError(ButtonAdd, "")
        End Try
        ' Reopens the connection as Delete does, so the next handler's open check skips the Open
        ' call.
        If (Connection.State = ConnectionState.Closed) Then
            Connection.Open()
        End If


    End Sub


    Private Sub ButtonUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUpdate.Click
        '''''''''''''''''''''''''''''''''
        ' Update a Record
        '''''''''''''''''''''''''''''''''
        If (TextBoxHeca.Text = "") Then
            ErrorProviderMe.SetError(Me.ButtonUpdate, "باید تمامی فیلدهای علامت دار را وارد کنید")
            Exit Sub
        End If
        ''''''''''''''''''''''''
        ' toset odbc sql command
        ''''''''''''''''''''''''
        Command.Connection = Connection
        ' Two positional placeholders: the first receives the new code and the second the old one.
        ' Example: the current grid row holds A1 and the text box holds B2, giving SET Heca = B2
        ' where Heca = A1.
        Command.CommandText = "UPDATE " & TableName & "   SET  "
        Command.CommandText = Command.CommandText & "Heca = ?"
        Command.CommandText = Command.CommandText & " where Heca = ?"
        Command.Parameters.Clear()
        Command.Parameters.AddWithValue("@NewHeca", TextBoxHeca.Text)
        ' Reads column 0 of the grid's current row as the old value. This runs outside the Try, so
        ' a current row must exist, and column 0 must hold Heca.
        Command.Parameters.AddWithValue("@Heca", DataGridUnit(DataGridUnit.CurrentRowIndex, 0))


        ''''''''''''''''''''''''''''''''
        ' issue the command
        ''''''''''''''''''''''''''''''''
        Try
            If (Connection.State = ConnectionState.Closed) Then
                Connection.Open()
            End If
            Command.ExecuteNonQuery()
            ' Unlike Add and Delete, this handler does not reopen the connection afterward. The
            ' next handler's state check opens it again.
            Connection.Close()
            ''''''''''''''''''''''''''''''
            ' Get the data.
            ''''''''''''''''''''''''''''''
            Command.Connection = Connection
            Command.Parameters.Clear()
            Command.CommandText = "SELECT * FROM " & TableName & " "
            DataAdapter.SelectCommand = Command


            DataSetUnit.Clear()
            DataSetUnit.Tables.Clear()
            Dim MapUnitCode As New System.Data.Common.DataColumnMapping("Ses", "کد واحد ")
            Dim MapUnitName As New System.Data.Common.DataColumnMapping("UnitName", "نام واحد")
            Dim MapUnitValue As New System.Data.Common.DataColumnMapping("UnitValue", "مقدار")
            Dim DataTableMapping As New System.Data.Common.DataTableMapping("Tableses", "Tableses")

            DataTableMapping.ColumnMappings.Add(MapUnitCode)
            DataTableMapping.ColumnMappings.Add(MapUnitName)
            DataTableMapping.ColumnMappings.Add(MapUnitValue)

            DataAdapter.TableMappings.Clear()
            DataAdapter.TableMappings.Add(DataTableMapping)

            DataAdapter.Fill(DataSetUnit, "Tableses")
            DataGridUnit.DataSource = DataSetUnit.Tables(0)

            TimerErrorClear.Enabled = True
            ErrorProviderAccept.SetError(ButtonUpdate, "انجام شد")
        Catch ex As SqlException
            MsgBox(ex.Message)
        Catch ex As Exception
            TimerErrorClear.Enabled = True
            ErrorProviderMe.SetError(ButtonUpdate, "Error: " & ex.Message)
        End Try


    End Sub

    Private Sub ButtonSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSearch.Click
        '''''''''''''''''''''''''''''''''
        ' Finding a Record
        '''''''''''''''''''''''''''''''''
        Command.Connection = Connection
        Command.CommandText = "SELECT * FROM " & TableName & " "
        Command.Parameters.Clear()
        ' Any non-empty text appends WHERE. Empty text leaves the bare SELECT, so the search
        ' returns every row.
        If (TextBoxHeca.Text <> "") Or (TextBoxHeca.Text <> "") Or (TextBoxHeca.Text <> "") Then
            Command.CommandText = Command.CommandText & "WHERE "
        End If
        ' Checks whether the last six characters are "WHERE ", which decides between a first
        ' filter and an "and" filter. Example: "SELECT * FROM Tableses WHERE " has 29 characters,
        ' so Mid reads from position 24 and finds "WHERE ", giving "... WHERE  Heca =  ?".
        If (TextBoxHeca.Text <> "") And Mid(Command.CommandText, Len(Command.CommandText) - 5, 6) = "WHERE " Then
            Command.CommandText = Command.CommandText & " Heca =  ?"
            ' Search trims the text and filters on column Heca. Add, Delete and Update use the
            ' untrimmed text.
            Command.Parameters.AddWithValue("@Heca", Trim(TextBoxHeca.Text))
        ElseIf (TextBoxHeca.Text <> "") Then
            Command.CommandText = Command.CommandText & " and Heca =  ?"
            Command.Parameters.AddWithValue("@Heca", Trim(TextBoxHeca.Text))
        End If


        Try
            DataAdapter.SelectCommand = Command


            ' TableMappings is not touched here, so the headers follow the mapping left by the
            ' last Add, Delete or Update, or the source names after Load or Print.
            DataSetUnit.Clear()

            DataSetUnit.Tables.Clear()

            DataAdapter.Fill(DataSetUnit, "Tableses")

            DataGridUnit.DataSource = DataSetUnit.Tables(0)

            ' The success mark is set before the timer is enabled, so the next tick clears it
            ' along with every other button mark.
            ErrorProviderAccept.SetError(ButtonSearch, "انجام شد")

            TimerErrorClear.Enabled = True

        Catch ex As SqlException
            MsgBox(ex.Message)
        Catch ex As Exception
            TimerErrorClear.Enabled = True
            ErrorProviderMe.SetError(ButtonSearch, "Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Draws over the old border with the parent's background (white when that is transparent)
    ''' before Control changes. Otherwise a red frame would stay on the previous control. Example: a
    ''' control at 10,20 sized 100x25 gets the rectangle 9,19,102,27.
    ''' </summary>
    Private Sub TextBoxHeca_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxHeca.GotFocus
        Dim GraphicsParent As Graphics = Control.Parent.CreateGraphics
        ClearPen.Color = Control.Parent.BackColor
        If (ClearPen.Color = Color.Transparent) Then ClearPen.Color = Color.White
        GraphicsParent.DrawRectangle(ClearPen, New Rectangle(Control.Left - 1, Control.Top - 1, Control.Width + 2, Control.Height + 2))
        GraphicsParent.Dispose()
        Control = TextBoxHeca
    End Sub

    ''' <summary>
    ''' Keeps the two providers exclusive. Text shows only the success mark, and empty text shows
    ''' only the error mark.
    ''' </summary>
    Private Sub TextBoxHeca_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxHeca.TextChanged
        If (TextBoxHeca.Text <> "") Then
            ErrorProviderMe.SetError(Me.TextBoxHeca, "")
            ErrorProviderAccept.SetError(Me.TextBoxHeca, "درست")
        ElseIf (TextBoxHeca.Text = "") Then
            ErrorProviderMe.SetError(Me.TextBoxHeca, "باید کد را وارد کنید و منحصربفرد باشد")
            ErrorProviderAccept.SetError(Me.TextBoxHeca, "")
        End If

    End Sub


    ''' <summary>
    ''' Repeats the TextChanged marks when the text box is validated, so leaving it empty still
    ''' shows the error.
    ''' </summary>
    Private Sub TextBoxHeca_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxHeca.Validated
        If (TextBoxHeca.Text <> "") Then
            ErrorProviderMe.SetError(Me.TextBoxHeca, "")
            ErrorProviderAccept.SetError(Me.TextBoxHeca, "درست")
        ElseIf (TextBoxHeca.Text = "") Then
            ErrorProviderMe.SetError(Me.TextBoxHeca, "باید کد را وارد کنید و منحصربفرد باشد")
            ErrorProviderAccept.SetError(Me.TextBoxHeca, "")
        End If


    End Sub


    ''' <summary>
    ''' Drawn through CreateGraphics, so the border is not persistent, and any repaint of the parent
    ''' wipes it until the next red tick. Two ticks make one full blink cycle.
    ''' </summary>
    Private Sub TimerSetColor_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSetColor.Tick

        Dim GraphicsParent As Graphics = Control.Parent.CreateGraphics
        ClearPen.Color = Control.Parent.BackColor
        If (ClearPen.Color = Color.Transparent) Then ClearPen.Color = Color.White

        If (SetClear = 0) Then
            SetClear = 1
            GraphicsParent.DrawRectangle(SetPen, New Rectangle(Control.Left - 1, Control.Top - 1, Control.Width + 2, Control.Height + 2))
        ElseIf (SetClear = 1) Then
            SetClear = 0
            GraphicsParent.DrawRectangle(ClearPen, New Rectangle(Control.Left - 1, Control.Top - 1, Control.Width + 2, Control.Height + 2))
        End If
        GraphicsParent.Dispose()
    End Sub


    ''' <summary>
    ''' Same erase-then-switch step as the text box handler. The timer's next tick then outlines the
    ''' Add button.
    ''' </summary>
    Private Sub ButtonAdd_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAdd.GotFocus
        Dim GraphicsParent As Graphics = Control.Parent.CreateGraphics
        ClearPen.Color = Control.Parent.BackColor
        If (ClearPen.Color = Color.Transparent) Then ClearPen.Color = Color.White
        GraphicsParent.DrawRectangle(ClearPen, New Rectangle(Control.Left - 1, Control.Top - 1, Control.Width + 2, Control.Height + 2))
        GraphicsParent.Dispose()
        Control = ButtonAdd

    End Sub
    ''' <summary>
    ''' Erases the old border so that only the Delete button blinks from here on.
    ''' </summary>
    Private Sub ButtonDelete_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDelete.GotFocus
        Dim GraphicsParent As Graphics = Control.Parent.CreateGraphics
        ClearPen.Color = Control.Parent.BackColor
        If (ClearPen.Color = Color.Transparent) Then ClearPen.Color = Color.White
        GraphicsParent.DrawRectangle(ClearPen, New Rectangle(Control.Left - 1, Control.Top - 1, Control.Width + 2, Control.Height + 2))
        GraphicsParent.Dispose()
        Control = ButtonDelete

    End Sub

    ''' <summary>
    ''' Moves the blinking border to the Exit button after clearing the previous control's frame.
    ''' </summary>
    Private Sub ButtonExit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonExit.GotFocus
        Dim GraphicsParent As Graphics = Control.Parent.CreateGraphics
        ClearPen.Color = Control.Parent.BackColor
        If (ClearPen.Color = Color.Transparent) Then ClearPen.Color = Color.White
        GraphicsParent.DrawRectangle(ClearPen, New Rectangle(Control.Left - 1, Control.Top - 1, Control.Width + 2, Control.Height + 2))
        GraphicsParent.Dispose()
        Control = ButtonExit

    End Sub
    ''' <summary>
    ''' Moves the blinking border to the Print button after clearing the previous control's frame.
    ''' </summary>
    Private Sub ButtonPrint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPrint.GotFocus
        Dim GraphicsParent As Graphics = Control.Parent.CreateGraphics
        ClearPen.Color = Control.Parent.BackColor
        If (ClearPen.Color = Color.Transparent) Then ClearPen.Color = Color.White
        GraphicsParent.DrawRectangle(ClearPen, New Rectangle(Control.Left - 1, Control.Top - 1, Control.Width + 2, Control.Height + 2))
        GraphicsParent.Dispose()
        Control = ButtonPrint

    End Sub
    ''' <summary>
    ''' Moves the blinking border to the Refresh button after clearing the previous control's frame.
    ''' </summary>
    Private Sub ButtonRefresh_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRefresh.GotFocus
        Dim GraphicsParent As Graphics = Control.Parent.CreateGraphics
        ClearPen.Color = Control.Parent.BackColor
        If (ClearPen.Color = Color.Transparent) Then ClearPen.Color = Color.White
        GraphicsParent.DrawRectangle(ClearPen, New Rectangle(Control.Left - 1, Control.Top - 1, Control.Width + 2, Control.Height + 2))
        GraphicsParent.Dispose()
        Control = ButtonRefresh

    End Sub
    ''' <summary>
    ''' Moves the blinking border to the Search button after clearing the previous control's frame.
    ''' </summary>
    Private Sub ButtonSearch_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSearch.GotFocus
        Dim GraphicsParent As Graphics = Control.Parent.CreateGraphics
        ClearPen.Color = Control.Parent.BackColor
        If (ClearPen.Color = Color.Transparent) Then ClearPen.Color = Color.White
        GraphicsParent.DrawRectangle(ClearPen, New Rectangle(Control.Left - 1, Control.Top - 1, Control.Width + 2, Control.Height + 2))
        GraphicsParent.Dispose()
        Control = ButtonSearch

    End Sub
    ''' <summary>
    ''' Moves the blinking border to the Update button after clearing the previous control's frame.
    ''' </summary>
    Private Sub ButtonUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonUpdate.GotFocus
        Dim GraphicsParent As Graphics = Control.Parent.CreateGraphics
        ClearPen.Color = Control.Parent.BackColor
        If (ClearPen.Color = Color.Transparent) Then ClearPen.Color = Color.White
        GraphicsParent.DrawRectangle(ClearPen, New Rectangle(Control.Left - 1, Control.Top - 1, Control.Width + 2, Control.Height + 2))
        GraphicsParent.Dispose()
        Control = ButtonUpdate

    End Sub
    ''' <summary>
    ''' Moves the blinking border to the grid. From then on the rectangle is computed from the
    ''' grid's own bounds within its parent.
    ''' </summary>
    Private Sub DataGridUnit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridUnit.GotFocus
        Dim GraphicsParent As Graphics = Control.Parent.CreateGraphics
        ClearPen.Color = Control.Parent.BackColor
        If (ClearPen.Color = Color.Transparent) Then ClearPen.Color = Color.White
        GraphicsParent.DrawRectangle(ClearPen, New Rectangle(Control.Left - 1, Control.Top - 1, Control.Width + 2, Control.Height + 2))
        GraphicsParent.Dispose()
        Control = DataGridUnit

    End Sub

End Class
