Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test's steps as the program runs them: on one UI thread of its own (the default form
''' instances of My.Forms belong to the thread), over a fresh database made from the schema, and
''' answers the modal message boxes and dialogs that the steps raise. Each test class inherits it;
''' xunit makes a new instance, and so a new database, for every test.
''' </summary>
Public MustInherit Class Ui
    ''' <summary>The program's default form instances (My.Forms) on the running thread.</summary>
    Friend Shared ReadOnly Property Forms As My.MyProject.MyForms
        Get
            Return My.MyProject.Forms
        End Get
    End Property

    Private ReadOnly answers As New Queue(Of String)
    ''' <summary>The text of every message box answered, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>What to do with a modal form other than a message box; run once per form, after the answering tick.</summary>
    Public OnDialog As Action(Of Form)
    Private ReadOnly answered As New HashSet(Of Form)

    ''' <summary>The database file; the first connection makes it from the schema.</summary>
    Protected ReadOnly Database As String

    ''' <summary>Points DataDirectory at a new empty folder.</summary>
    Protected Sub New()
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "brabedex-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(dir)
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        Database = IO.Path.Combine(dir, "PharmacyPro12.mdb")
    End Sub

    ''' <summary>The button texts to press, in order, on the next message boxes ("Yes", "No", "OK").</summary>
    Public Sub Answer(ByVal ParamArray buttons As String())
        For Each b In buttons
            answers.Enqueue(b)
        Next
    End Sub

    ''' <summary>Runs the steps on a new UI thread and waits; an exception in them fails the test.</summary>
    Public Sub Run(ByVal steps As Action)
        Dim failure As Exception = Nothing
        Dim caught As ThreadExceptionEventHandler = Sub(sender, e) If failure Is Nothing Then failure = e.Exception
        Dim t As New Thread(Sub()
                                AddHandler Application.ThreadException, caught
                                Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                                AddHandler timer.Tick, AddressOf AnswerModal
                                timer.Start()
                                Try
                                    steps()
                                Catch ex As Exception
                                    failure = ex
                                Finally
                                    timer.Stop()
                                    RemoveHandler Application.ThreadException, caught
                                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        f.Dispose()
                                    Next
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not t.Join(TimeSpan.FromSeconds(30)) Then
            Dim hung As New TimeoutException("The UI steps did not finish. Open: " & String.Join(", ", Application.OpenForms.Cast(Of Form)().Select(Function(f) f.GetType().Name)) & "; messages: " & String.Join(" | ", Messages), failure)
            t.Abort()
            t.Join(TimeSpan.FromSeconds(5))
            Throw hung
        End If
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Private Sub AnswerModal(ByVal sender As Object, ByVal e As EventArgs)
        Dim f As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(m) m.Modal AndAlso m.Visible)
        If f Is Nothing Then Return
        If f.GetType().Name = "MessageBoxForm" Then
            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
            Dim wanted As String = If(answers.Count > 0, answers.Dequeue(), Nothing)
            Dim buttons = f.Controls.OfType(Of Button)().ToList()
            Dim pick = buttons.FirstOrDefault(Function(b) wanted IsNot Nothing AndAlso b.Text.Replace("&", "") = wanted)
            If pick Is Nothing Then pick = buttons.FirstOrDefault()
            pick.PerformClick()
        ElseIf OnDialog IsNot Nothing Then
            ' Once per form, after this tick: a message box that its steps raise is answered too.
            If answered.Add(f) Then f.BeginInvoke(OnDialog, f)
        Else
            f.Close()
        End If
    End Sub

    ''' <summary>Raises an event of a control through its On... method, as the mouse or keyboard does.</summary>
    Public Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub

    ''' <summary>Raises Click on any control, as a mouse click does.</summary>
    Public Shared Sub Click(ByVal c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    Protected Shared Sub DoubleClick(ByVal c As Control)
        Raise(c, "OnDoubleClick", EventArgs.Empty)
    End Sub

    Protected Shared Sub Press(ByVal c As Control, ByVal key As Char)
        Raise(c, "OnKeyPress", New KeyPressEventArgs(key))
    End Sub

    ''' <summary>Logs in as the administrator: the main window opens.</summary>
    Protected Shared Sub LogIn()
        Forms.frmLogin.Show()
        Forms.frmLogin.txtUserName.Text = "admin"
        Forms.frmLogin.txtPassword.Text = "admin"
        Click(Forms.frmLogin.btnLogin)
    End Sub

    ''' <summary>Logs in and opens the screen inside the main window.</summary>
    Protected Shared Sub Open(ByVal screen As Form)
        LogIn()
        screen.MdiParent = Forms.frmMain
        screen.Show()
    End Sub

    ''' <summary>Runs SQL on the test's database through the program's own connection.</summary>
    Protected Shared Sub Exec(ByVal sql As String)
        Query(sql)
    End Sub

    ''' <summary>Runs SQL on the test's database; a Select returns its rows.</summary>
    Protected Shared Function Query(ByVal sql As String) As DataTable
        Using conn As Common.DbConnection = New PharmacyPro12DataSetTableAdapters.UserAccountTableAdapter().Connection
            conn.Open()
            Dim cmd = conn.CreateCommand()
            cmd.CommandText = sql
            Dim rows As New DataTable
            If sql.StartsWith("Select", StringComparison.OrdinalIgnoreCase) Then rows.Load(cmd.ExecuteReader()) Else cmd.ExecuteNonQuery()
            Return rows
        End Using
    End Function

    Protected Shared Function Scalar(ByVal sql As String) As String
        Dim t = Query(sql)
        Return If(t.Rows.Count = 0, Nothing, CStr(t.Rows(0)(0)))
    End Function

    ''' <summary>Fills the modal dialog of type T, then leaves it to close itself.</summary>
    Protected Sub Dialog(Of T As Form)(ByVal steps As Action(Of T))
        OnDialog = Sub(f)
                       If TypeOf f Is T Then steps(DirectCast(f, T))
                   End Sub
    End Sub

    ''' <summary>Makes the row whose first cell is key current, as a mouse click on it does.</summary>
    Protected Shared Sub Pick(ByVal grid As DataGridView, ByVal key As String)
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = key).Cells(0)
    End Sub

    ''' <summary>Lets the UI thread handle what is queued (timers, painting) for a moment.</summary>
    Public Shared Sub Pump(Optional ByVal ms As Integer = 100)
        Dim until = DateTime.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While DateTime.Now < until
    End Sub
End Class
