Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns

''' <summary>
''' A database of its own for each test: a copy of a template loaded once from db/, reached through the
''' SQL Server stand-in, and set as the settings' override so the program's adapters use it.
''' </summary>
Public Module TestDatabase

    Private ReadOnly prefix As String = If(Environment.GetEnvironmentVariable("TEST_DB_PREFIX"), "dorsavel_test")
    Private template_loaded As Boolean
    Private counter As Integer

    Public Property Name As String

    Public ReadOnly Property ConnectionString As String
        Get
            Return "Data Source=127.0.0.1;Initial Catalog=" & Name & ";User ID=dorsavel;Password=dorsavel"
        End Get
    End Property

    ''' <summary>Makes a fresh database from db/ and points the program's settings at it (not saved).</summary>
    Public Sub Fresh()
        SqlConnection.ClearAllPools()
        If Not template_loaded Then
            Psql("postgres", "DROP DATABASE IF EXISTS " & prefix & "_template WITH (FORCE)")
            Psql("postgres", "CREATE DATABASE " & prefix & "_template")
            For Each file As String In IO.Directory.GetFiles(IO.Path.Combine(RepositoryFolder(), "db"), "*.sql").OrderBy(Function(f) f)
                Psql(prefix & "_template", Nothing, file)
            Next
            template_loaded = True
        End If
        If Name IsNot Nothing Then Psql("postgres", "DROP DATABASE IF EXISTS " & Name & " WITH (FORCE)")
        counter += 1
        Name = prefix & "_" & counter
        Psql("postgres", "DROP DATABASE IF EXISTS " & Name & " WITH (FORCE)")
        Psql("postgres", "CREATE DATABASE " & Name & " TEMPLATE " & prefix & "_template")
        My.Settings.SetUserOverride("vscConnectionString", ConnectionString)
    End Sub

    Public Function RepositoryFolder() As String
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.Directory.Exists(IO.Path.Combine(folder, "db"))
            folder = IO.Path.GetDirectoryName(folder.TrimEnd("/"c))
        Loop
        Return folder
    End Function

    Public Function Execute(ByVal sql As String) As Integer
        Using connection As New SqlConnection(ConnectionString), command As New SqlCommand(sql, connection)
            connection.Open()
            Return command.ExecuteNonQuery()
        End Using
    End Function

    Public Function Scalar(ByVal sql As String) As Object
        Using connection As New SqlConnection(ConnectionString), command As New SqlCommand(sql, connection)
            connection.Open()
            Return command.ExecuteScalar()
        End Using
    End Function

    Public Function Table(ByVal sql As String) As DataTable
        Dim result As New DataTable
        Using adapter As New SqlDataAdapter(sql, ConnectionString)
            adapter.Fill(result)
        End Using
        Return result
    End Function

    Private Sub Psql(ByVal database As String, ByVal sql As String, Optional ByVal file As String = Nothing)
        Dim info As New ProcessStartInfo("psql", "-q -v ON_ERROR_STOP=1 -h 127.0.0.1 -U dorsavel -d " & database &
                                         If(file Is Nothing, " -c """ & sql & """", " -f """ & file & """"))
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True
        info.EnvironmentVariables("PGPASSWORD") = "dorsavel"
        info.EnvironmentVariables("PGOPTIONS") = "-c client_min_messages=warning"
        Using p As Process = Process.Start(info)
            Dim errors As String = p.StandardError.ReadToEnd()
            p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New InvalidOperationException("psql: " & errors)
        End Using
    End Sub
End Module

''' <summary>
''' Answers the modal message boxes and dialogs a step of the program opens, as a user would, and keeps
''' the text of each message box.
''' </summary>
Public Module Dialogs

    ''' <summary>
    ''' Runs step; each modal form it opens is given the next answer: a DialogResult closes it with that
    ''' result, an Action(Of Form) works it (and must close it). Returns the message boxes' texts.
    ''' </summary>
    Public Function Answering(ByVal step_to_run As Action, ByVal ParamArray answers() As Object) As List(Of String)
        Dim pending As New Queue(Of Object)(answers)
        Dim texts As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In New ArrayList(Application.OpenForms)
                    If Not f.Modal OrElse answered.Contains(f) Then Continue For
                    answered.Add(f)
                    Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    texts.Add(If(field Is Nothing, f.Text, CStr(field.GetValue(f))))
                    Dim answer As Object = If(pending.Count > 0, pending.Dequeue(), DialogResult.Cancel)
                    If TypeOf answer Is Action(Of Form) Then
                        CType(answer, Action(Of Form))(f)
                    Else
                        f.DialogResult = CType(answer, DialogResult)
                    End If
                Next
            End Sub
        timer.Start()
        Try
            step_to_run()
            Application.DoEvents()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>Closes the forms still open, answering No to saving what was left unsaved.</summary>
    Public Sub Close_without_saving(ByVal ParamArray forms() As Form)
        For Each open_form As Form In forms
            If open_form Is Nothing OrElse open_form.IsDisposed Then Continue For
            Answering(Sub() open_form.Close(), DialogResult.No)
            open_form.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' An answer for Answering that works a file dialog as a user does: types file_name into the dialog's
    ''' name box, picks the file type listed as file_type (when given) and presses its Save or Open button
    ''' (Mono's dialog counts any other way of closing it as Cancel).
    ''' </summary>
    Public Function Choosing_file(ByVal dialog As FileDialog, ByVal file_name As String, Optional ByVal file_type As String = Nothing) As Action(Of Form)
        Return Sub(form)
                   Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                   CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(dialog), ComboBox).Text = file_name
                   If file_type IsNot Nothing Then
                       Dim types As ComboBox = CType(GetType(FileDialog).GetField("fileTypeComboBox", flags).GetValue(dialog), ComboBox)
                       types.SelectedIndex = types.Items.Cast(Of Object)().Select(Function(item) item.ToString()).ToList().IndexOf(file_type)
                       Assert.NotEqual(-1, types.SelectedIndex)
                   End If
                   CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(dialog), Button).PerformClick()
               End Sub
    End Function
End Module

''' <summary>
''' Works the program's grids as a user does. A GridControl (the DevExpress stand-in) draws in a
''' DataGridView, its table, with a table column for each GridColumn.
''' </summary>
Public Module Grids

    ''' <summary>The DataGridView the grid draws in.</summary>
    Public Function Table_of(ByVal grid As GridControl) As DataGridView
        Return grid.Controls.OfType(Of DataGridView)().Single()
    End Function

    ''' <summary>The index of the table column that shows the grid column.</summary>
    Public Function Table_column(ByVal table As DataGridView, ByVal column As GridColumn) As Integer
        Return table.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.Tag Is column).Index
    End Function

    ''' <summary>The text the table shows in the row's cell of the grid column.</summary>
    Public Function Cell_text(ByVal table As DataGridView, ByVal row As Integer, ByVal column As GridColumn) As String
        Return CStr(table(Table_column(table, column), row).FormattedValue)
    End Function

    ''' <summary>The table row whose cell in column shows text.</summary>
    Public Function Row_showing(ByVal grid As GridControl, ByVal column As GridColumn, ByVal text As String) As Integer
        Dim table As DataGridView = Table_of(grid)
        Dim index As Integer = Table_column(table, column)
        Return Enumerable.Range(0, table.RowCount).Single(Function(r) text.Equals(table(index, r).FormattedValue))
    End Function

    ''' <summary>A click on the row's indicator.</summary>
    Public Sub Focus_row(ByVal grid As GridControl, ByVal row As Integer)
        Dim table As DataGridView = Table_of(grid)
        table.Focus()
        table.CurrentCell = table(0, row)
        Application.DoEvents()
    End Sub

    ''' <summary>A click on the cell and F2: its editor opens. Returns the grid's table.</summary>
    Public Function Start_editing(ByVal grid As GridControl, ByVal row As Integer, ByVal column As GridColumn) As DataGridView
        Dim table As DataGridView = Table_of(grid)
        table.Focus()
        table.CurrentCell = table(Table_column(table, column), row)
        Assert.True(table.BeginEdit(True))
        Return table
    End Function

    ''' <summary>A click on the cell, the text typed (or picked from the list) and Enter.</summary>
    Public Sub Type_into(ByVal grid As GridControl, ByVal row As Integer, ByVal column As GridColumn, ByVal text As String)
        Dim table As DataGridView = Start_editing(grid, row, column)
        If TypeOf table.EditingControl Is ComboBox Then
            Dim list As ComboBox = DirectCast(table.EditingControl, ComboBox)
            list.SelectedIndex = list.Items.IndexOf(text)
            Assert.NotEqual(-1, list.SelectedIndex)
        Else
            table.EditingControl.Text = text
        End If
        table.EndEdit()
        Application.DoEvents()
    End Sub

    ''' <summary>A left click on a cell, as the grid's table gets it (a check box of the focused row toggles).</summary>
    Public Sub Click_cell(ByVal grid As GridControl, ByVal row As Integer, ByVal column As GridColumn)
        Dim table As DataGridView = Table_of(grid)
        Dim index As Integer = Table_column(table, column)
        table.CurrentCell = table(index, row)
        Invoke_on(table, "OnCellMouseClick", New DataGridViewCellMouseEventArgs(index, row, 2, 2, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
    End Sub

    ''' <summary>A key pressed while the grid's table has the focus.</summary>
    Public Sub Press_key(ByVal grid As GridControl, ByVal key As Keys)
        Invoke_on(Table_of(grid), "OnKeyDown", New KeyEventArgs(key))
    End Sub

    ''' <summary>Calls a protected On... method, as the control's (or timer's) own input would, then lets the messages it posted run.</summary>
    Public Sub Invoke_on(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        Dim on_event As Reflection.MethodInfo = target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {e.GetType()}, Nothing)
        on_event.Invoke(target, {e})
        Application.DoEvents()
    End Sub
End Module

''' <summary>Steps on the main window that the tests of several areas take.</summary>
Public Module MainWindow

    ''' <summary>
    ''' Shows the main window, then File > Open, the tester's row (in tester order) focused and Open
    ''' clicked; no message may show.
    ''' </summary>
    Public Sub Open_tester(ByVal main As frm_main, ByVal row As Integer)
        main.Show()
        main.OpenToolStripMenuItem.PerformClick()
        Dim open As frm_open = Application.OpenForms.OfType(Of frm_open)().Single()
        Dim testers As DataGridView = Table_of(open.Qvscd_testerGridControl)
        testers.CurrentCell = testers(0, row)
        Assert.Empty(Dialogs.Answering(Sub() open.OpenToolStripMenuItem.PerformClick()))
        Application.DoEvents()
    End Sub
End Module
