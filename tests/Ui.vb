Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports MySqlConnector

''' <summary>
''' Runs a test's steps as the program runs them: on a UI thread of its own, since the program's
''' default form instances (login, MDIParent1, ...) belong to the thread that uses them.
''' </summary>
Module Ui

    ''' <summary>
    ''' Points the program's connection-string setting at the tests' own database (tests/app.config)
    ''' before any test reaches it: Mono's settings provider reads no connectionStrings, nor, in the
    ''' test runner's domain, this assembly's configuration.
    ''' </summary>
    Sub New()
        Dim name = "parastari.My.MySettings.parastariConnectionString"
        parastari.My.MySettings.Default("parastariConnectionString") = System.Configuration.ConfigurationManager.ConnectionStrings(name).ConnectionString
    End Sub

    Sub Run(ByVal steps As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         steps()
                                     Catch ex As Exception
                                         failure = ExceptionDispatchInfo.Capture(ex)
                                     End Try
                                     For Each form In Application.OpenForms.Cast(Of Form)().ToList()
                                         form.Dispose()
                                     Next
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' Runs a step and answers each message box it opens with the next of the answers (OK once they
    ''' run out); returns the texts the boxes showed.
    ''' </summary>
    Function Answering(ByVal steps As Action, ByVal ParamArray answers() As DialogResult) As List(Of String)
        Dim texts As New List(Of String)
        Dim left As New Queue(Of DialogResult)(answers)
        Dim textField = GetType(MessageBox).GetNestedType("MessageBoxForm", BindingFlags.NonPublic).GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Using timer As New System.Windows.Forms.Timer With {.Interval = 20}
            AddHandler timer.Tick, Sub()
                                       For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType() Is textField.DeclaringType AndAlso f.DialogResult = DialogResult.None).ToList()
                                           texts.Add(CStr(textField.GetValue(box)))
                                           box.DialogResult = If(left.Count > 0, left.Dequeue(), DialogResult.OK)
                                       Next
                                   End Sub
            timer.Start()
            steps()
        End Using
        Return texts
    End Function

    ''' <summary>
    ''' Opens a modal form with the first step and, once a form of type T shows, runs the second on it
    ''' inside the modal loop; the form is closed afterwards if it is still open.
    ''' </summary>
    Sub WithDialog(Of T As Form)(ByVal open As Action, ByVal use As Action(Of T))
        Using timer As New System.Windows.Forms.Timer With {.Interval = 20}
            AddHandler timer.Tick, Sub()
                                       Dim dialog = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                       If dialog Is Nothing Then Return
                                       timer.Stop()
                                       use(dialog)
                                       If Not dialog.IsDisposed AndAlso dialog.Visible Then dialog.Close()
                                   End Sub
            timer.Start()
            open()
        End Using
    End Sub

    ''' <summary>
    ''' Logs in through the login form, as the program starts; returns the texts of the message boxes.
    ''' The users: admin (every hospital), razi (administrator of Razi), nurse (ward 5 of Sina).
    ''' </summary>
    Function LogIn(ByVal usr As String, ByVal pass As String) As List(Of String)
        Sql("DELETE FROM ussr")
        Sql("INSERT INTO ussr (nid, n, ln, usr, pass, pid, hosp, partid) VALUES ('1', 'Ali', 'Karimi', 'admin', 'admin', 'admin', 'admin', ''), " &
            "('2', 'Reza', 'Razavi', 'razi', 'pw', 'admin', 'Razi', ''), ('10', 'Sara', 'Ahmadi', 'nurse', 'pw', '12', 'Sina', '5')")
        Dim form = parastari.My.MyProject.Forms.login
        form.Show()
        form.UsernameTextBox.Text = usr
        form.PasswordTextBox.Text = pass
        Return Answering(Sub() form.OK.PerformClick())
    End Function

    ''' <summary>Opens a form from a button of the main window's GroupBox1 and returns it.</summary>
    Function OpenChild(Of T As Form)(ByVal button As Button) As T
        Dim main = parastari.My.MyProject.Forms.MDIParent1
        main.Show()
        button.PerformClick()
        Assert.False(main.GroupBox1.Visible)
        Dim form = Application.OpenForms.OfType(Of T)().Single()
        Assert.Same(main, form.MdiParent)
        Return form
    End Function

    ''' <summary>Selects, as a click would, the first row of the grid that shows the value.</summary>
    Sub Pick(ByVal grid As DataGridView, ByVal value As String)
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)()).First(Function(c) CStr(c.FormattedValue) = value)
    End Sub

    ''' <summary>The values one column of a grid shows, top to bottom.</summary>
    Function Column(ByVal grid As DataGridView, ByVal index As Integer) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(index).FormattedValue)).ToArray()
    End Function

    ''' <summary>Runs SQL against the tests' database and returns its first value.</summary>
    Function Sql(ByVal text As String) As Object
        Using connection As New MySqlConnection(parastari.My.MySettings.Default.parastariConnectionString), command As New MySqlCommand(text, connection)
            connection.Open()
            Return command.ExecuteScalar()
        End Using
    End Function
End Module
