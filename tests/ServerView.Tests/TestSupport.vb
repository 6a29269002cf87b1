Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Mono.Data.Sqlite

''' <summary>
''' What the tests share: a fresh database from the program's schema, rows put into it, the UI
''' run on a thread of its own, and answers to the dialogs (MsgBox or forms) that a job opens.
''' </summary>
Public Module TestSupport

    ''' <summary>
    ''' Makes an empty program folder with a database made from schema.sql, and opens it as
    ''' Module1.ConnectDB does. Returns the folder, which is also APP_PATH.
    ''' </summary>
    Public Function NewDatabase() As String
        Dim dir = Path.Combine(Path.GetTempPath(), "sv" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        APP_PATH = dir
        Dim file = Path.Combine(dir, "ServerView.db")
        Using cn As New SqliteConnection("Data Source=" & file)
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql"))
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Seisekisho.Initialize()
        ConnectPreset = New SERVER_VIEW_SETTING_TYPE With {.csv_backup_folder = Path.Combine(dir, "backup"), .search_caution = 1000}
        ConnectInput = ConnectPreset
        NormalDefine.Database = New VBCommon.Util.Database(file)
        Assert.True(NormalDefine.Database.Connect())
        Return dir
    End Function

    ''' <summary>
    ''' Inserts one row: Insert("Effect", "Kishu", "A", "LotTest", 1, ...).
    ''' </summary>
    Public Sub Insert(table As String, ParamArray pairs() As Object)
        Dim names As New List(Of String)
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(APP_PATH, "ServerView.db"))
            cn.Open()
            Using cmd = cn.CreateCommand()
                For i = 0 To pairs.Length - 1 Step 2
                    names.Add(CStr(pairs(i)))
                    cmd.Parameters.AddWithValue("@p" & i, pairs(i + 1))
                Next
                cmd.CommandText = "insert into " & table & " (" & String.Join(",", names) & ") values (" &
                    String.Join(",", Enumerable.Range(0, names.Count).Select(Function(n) "@p" & (n * 2))) & ")"
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The first cell of a query on the test database.
    ''' </summary>
    Public Function Scalar(sql As String) As Object
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(APP_PATH, "ServerView.db"))
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = sql
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' The program's default form instances (frmMenu, frmEffectList...) of the calling thread.
    ''' </summary>
    Friend Function Forms() As My.MyProject.MyForms
        Return My.MyProject.Forms
    End Function

    ''' <summary>
    ''' Runs a job on a UI thread of its own, so that its forms' default instances are new, and
    ''' fails the test if it throws or takes longer than a minute.
    ''' </summary>
    Public Sub RunUI(job As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    job()
                                Catch ex As Exception
                                    failure = ex
                                Finally
                                    DisposeForms()
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not t.Join(60000) Then Throw New TimeoutException("the job did not end")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ' A closed modal form stays in its default instance: dispose them all while their thread lives
    ' (mono fails to dispose them later from the finalizer, and the run then times out at its end).
    Private Sub DisposeForms()
        Dim instances = My.MyProject.Forms
        For Each field In instances.GetType().GetFields().Where(Function(f) GetType(Form).IsAssignableFrom(f.FieldType))
            CType(field.GetValue(instances), Form)?.Dispose()
            field.SetValue(instances, Nothing)
        Next
    End Sub

    ''' <summary>
    ''' Opens the screen of this menu button as the program does (frmMenu.Command1) and closes the
    ''' menu once it is closed. The answers get the screen and then the dialogs, in order (Answer).
    ''' Returns the texts seen.
    ''' </summary>
    Public Function FromMenu(menuIndex As Short, ParamArray answers() As Action(Of Form, String)) As List(Of String)
        Dim seen As List(Of String) = Nothing
        RunUI(Sub()
                  seen = Answer(answers)
                  Forms.frmMenu.Show()
                  Forms.frmMenu.Command1(menuIndex).PerformClick()
                  Forms.frmMenu.Close()
              End Sub)
        Return seen
    End Function

    ''' <summary>
    ''' Opens the screen of this menu button (FromMenu), runs job on it once it is shown, then closes
    ''' it with close. A failure of job is thrown here.
    ''' </summary>
    Public Sub OnScreen(Of T As Form)(menuIndex As Short, job As Action(Of T), close As Action(Of T))
        Dim failure As ExceptionDispatchInfo = Nothing
        FromMenu(menuIndex, Sub(frm, text)
                                Try
                                    job(DirectCast(frm, T))
                                Catch ex As Exception
                                    failure = ExceptionDispatchInfo.Capture(ex)
                                End Try
                                close(DirectCast(frm, T))
                            End Sub)
        failure?.Throw()
    End Sub

    ''' <summary>
    ''' Runs job as when the program is started with the argument Super_User.
    ''' </summary>
    Public Sub AsSuperUser(job As Action)
        Super_User = True
        Try
            job()
        Finally
            Super_User = False
        End Try
    End Sub

    ''' <summary>
    ''' Raises an event of a control as Windows would, through its protected method (a TextBox has
    ''' no PerformClick, for instance): Raise(box, "OnClick", EventArgs.Empty).
    ''' </summary>
    Public Sub Raise(target As Control, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ''' <summary>
    ''' A left click on the header of this column of the grid.
    ''' </summary>
    Public Sub HeaderClick(grid As DataGridView, col As Integer)
        Raise(grid, "OnColumnHeaderMouseClick", New DataGridViewCellMouseEventArgs(col, -1, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)))
    End Sub

    ''' <summary>
    ''' The header texts of a grid, joined with "|".
    ''' </summary>
    Public Function GridHeader(grid As DataGridView) As String
        Return String.Join("|", grid.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText))
    End Function

    ''' <summary>
    ''' The cells of a grid's row, joined with "|".
    ''' </summary>
    Public Function GridRow(grid As DataGridView, row As Integer) As String
        Return String.Join("|", Enumerable.Range(0, grid.ColumnCount).Select(Function(c) CStr(grid(c, row).Value)))
    End Function

    ''' <summary>
    ''' Each check state, text and list choice of the controls of these control arrays, in order.
    ''' </summary>
    Public Function Inputs(ParamArray arrays() As IEnumerable) As List(Of String)
        Return arrays.SelectMany(Function(a) a.Cast(Of Control)()).Select(
            Function(c) If(TypeOf c Is CheckBox, CStr(DirectCast(c, CheckBox).CheckState), If(TypeOf c Is ComboBox, CStr(DirectCast(c, ComboBox).SelectedIndex), c.Text))).ToList()
    End Function

    ''' <summary>
    ''' Waits (up to 10 s) for the menu to tell how the CSV backup copy went, and returns that.
    ''' </summary>
    Friend Function BackupLabel() As String
        Dim until = Now.AddSeconds(10)
        Do While Forms.frmMenu.lblBackup.Text = "" AndAlso Now < until
            Application.DoEvents()
        Loop
        Return Forms.frmMenu.lblBackup.Text
    End Function

    ''' <summary>
    ''' Answers the dialogs that open from now on, in order: each answer gets the next form that
    ''' comes up (a MsgBox is a form too) and the text it shows. Call on the UI thread before the job.
    ''' </summary>
    Public Function Answer(ParamArray answers() As Action(Of Form, String)) As List(Of String)
        Dim seen As New List(Of String)
        Dim known As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim queue As New Queue(Of Action(Of Form, String))(answers)
        Dim timer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim frm = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f.Modal AndAlso Not known.Contains(f))
                                   If frm Is Nothing Then Exit Sub
                                   known.Add(frm)
                                   Dim text = DialogText(frm)
                                   seen.Add(text)
                                   If queue.Count = 0 Then
                                       timer.Stop()
                                   Else
                                       queue.Dequeue()(frm, text)
                                   End If
                               End Sub
        timer.Start()
        Return seen
    End Function

    ''' <summary>
    ''' An answer that runs act in the dialog's own loop, where the dialogs act opens get answered
    ''' (mono does not raise a timer's Tick again while it runs).
    ''' </summary>
    Public Function Later(Of T As Form)(act As Action(Of T)) As Action(Of Form, String)
        Return Sub(f, text) f.BeginInvoke(New Action(Sub() act(DirectCast(f, T))))
    End Function

    ''' <summary>
    ''' An answer that clicks the button with this caption ("OK", "Yes", "No", "ＯＫ"...).
    ''' </summary>
    Public Function Click(caption As String) As Action(Of Form, String)
        Return Sub(frm, text) Buttons(frm).First(Function(b) b.Text.Replace("&", "") = caption).PerformClick()
    End Function

    ''' <summary>
    ''' Answers mono's file dialog: types the file name into its editable combo and clicks the button
    ''' ("Save", "Open"). A dialog that this opens (e.g. "overwrite?") gets thenAnswers.
    ''' </summary>
    Public Function FileAnswer(file As String, button As String, ParamArray thenAnswers() As Action(Of Form, String)) As Action(Of Form, String)
        Return Sub(dlg, text)
                   If thenAnswers.Length > 0 Then Answer(thenAnswers)
                   dlg.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                   Click(button)(dlg, text)
               End Sub
    End Function

    ''' <summary>
    ''' Clicks save and saves as file, then clicks open and opens bad, in mono's file dialogs, and
    ''' answers the messages that follow with OK. Returns the messages that begin with ファイル.
    ''' </summary>
    Friend Function FileErrors(save As Button, file As String, open As Button, bad As String) As List(Of String)
        Dim saving = Answer(FileAnswer(file, "Save"), Click("OK"))
        save.PerformClick()
        Dim loading = Answer(FileAnswer(bad, "Open"), Click("OK"))
        open.PerformClick()
        Return saving.Concat(loading).Where(Function(t) t.StartsWith("ファイル")).ToList()
    End Function

    ''' <summary>
    ''' An answer for frmMeasureDaySelect: picks the day and clicks ＯＫ.
    ''' </summary>
    Friend Function PickDate(day As Date) As Action(Of Form, String)
        Return Sub(dlg, text)
                   DirectCast(dlg, frmMeasureDaySelect).MonthCalendar1.SetDate(day)
                   DirectCast(dlg, frmMeasureDaySelect).cmdOk.PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' An answer for frmSearchResult: once it has read all its records, runs job on it and closes it (閉じる).
    ''' </summary>
    Friend Function WhenFilled(job As Action(Of frmSearchResult)) As Action(Of Form, String)
        Return Sub(dlg, text)
                   Dim sr = DirectCast(dlg, frmSearchResult)
                   Dim poll As New Windows.Forms.Timer With {.Interval = 100}
                   AddHandler poll.Tick, Sub()
                                             If sr.Label2(0).Text <> "レコードデータ取得完了" Then Exit Sub
                                             poll.Stop()
                                             job(sr)
                                             sr.Command1(4).PerformClick()
                                         End Sub
                   poll.Start()
               End Sub
    End Function

    Private Function Buttons(parent As Control) As IEnumerable(Of Button)
        Return parent.Controls.OfType(Of Button)().Concat(parent.Controls.Cast(Of Control)().SelectMany(Function(c) Buttons(c)))
    End Function

    ' A MsgBox under mono draws its text itself and keeps it in a private field.
    Private Function DialogText(frm As Form) As String
        Dim field = frm.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(field Is Nothing, frm.Text, CStr(field.GetValue(frm)))
    End Function
End Module
