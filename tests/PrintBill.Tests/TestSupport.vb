Imports System.Collections.Concurrent
Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test's forms on one UI thread, gives each test a fresh copy of the built-in
''' database, and answers the message boxes a job shows.
''' </summary>
Public Module TestSupport

    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private UiThread As Thread
    Private ReadOnly Answered As New HashSet(Of Form)
    Private Depth As Integer

    Public Sub OnUi(ByVal action As Action)
        If Thread.CurrentThread Is UiThread Then
            action()
            Return
        End If
        If UiThread Is Nothing Then
            UiThread = New Thread(Sub()
                                      For Each item In Work.GetConsumingEnumerable()
                                          item()
                                      Next
                                  End Sub)
            UiThread.IsBackground = True
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.Start()
        End If
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        Work.Add(Sub()
                     Try
                         action()
                         Application.DoEvents()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     done.Set()
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("UI action did not finish")
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Fresh settings and a fresh copy of the built-in database in a folder of its own, used
    ''' through the stored database path as the program uses it.
    ''' </summary>
    Public Function FreshDatabase() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "printbill-tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.WriteAllBytes(Path.Combine(folder, "PrintBill.mdb"), PrintBill.My.Resources.PrintBill)
        PrintBill.My.MySettings.Default.Reset()
        PrintBill.My.MySettings.Default.str_db_path = folder
        ClassCon.sqlcon.Close()
        ClassCon.Open_Connection()
        Return folder
    End Function

    ''' <summary>
    ''' Logs in as the administrator into "Société 1" through a new LoginForm, as a user does, and
    ''' returns the main window it shows. Runs on the UI thread.
    ''' </summary>
    Public Function Login() As PrintBill.FrmPrintBill
        Dim forms = PrintBill.My.MyProject.Forms
        forms.FrmPrintBill = Nothing
        forms.LoginForm = Nothing
        Dim f = forms.LoginForm
        f.Show()
        f.CmbCompany.SelectedIndex = f.CmbCompany.FindStringExact("Société 1")
        f.TxtUsername.Text = "admin"
        f.TxtPassword.Text = "admin"
        f.BtnOK.PerformClick()
        Return forms.FrmPrintBill
    End Function

    ''' <summary>
    ''' Runs the action on the UI thread, answering every modal window (its inspect sees it first) it opens with the given
    ''' answer, and returns the texts those windows showed.
    ''' </summary>
    Public Function Dialogs(ByVal answer As MsgBoxResult, ByVal action As Action, Optional ByVal inspect As Action(Of Form) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        OnUi(Sub()
                 If Depth = 0 Then Answered.Clear()
                 Depth += 1
                 Dim closer As New System.Windows.Forms.Timer With {.Interval = 50}
                 AddHandler closer.Tick, Sub()
                                             Answered.RemoveWhere(Function(x) Not x.Visible)
                                             For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                                 If f.Modal AndAlso Answered.Add(f) Then
                                                     Dim field = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                                     texts.Add(If(field Is Nothing, f.Text, CStr(field.GetValue(f))))
                                                     If inspect IsNot Nothing Then inspect(f)
                                                     f.DialogResult = CType(answer, DialogResult)
                                                 End If
                                             Next
                                         End Sub
                 closer.Start()
                 Try
                     action()
                 Finally
                     Depth -= 1
                     closer.Stop()
                     closer.Dispose()
                 End Try
             End Sub)
        Return texts
    End Function

    ''' <summary>
    ''' Clicks a control the way a mouse click ends, through its OnClick.
    ''' </summary>
    Public Sub ClickOn(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    Public Function Count(ByVal sql As String) As Integer
        Return CInt(Scalar(sql))
    End Function

    ''' <summary>
    ''' Reads one value from the test database.
    ''' </summary>
    Public Function Scalar(ByVal sql As String) As Object
        Dim cmd = ClassCon.sqlcon.CreateCommand()
        cmd.CommandText = sql
        Return cmd.ExecuteScalar()
    End Function

End Module
