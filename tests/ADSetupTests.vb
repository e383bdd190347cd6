Imports System.Reflection
Imports System.Threading
Imports MySql.Data.MySqlClient

' Runs the real ADSetup as the example's menu does, against the test database made from
' src/adsetup.sql, and answers its windows as a user would: each step waits until a window of
' its kind (ADSetup, the lookup's HelpForm or a MessageBoxForm) is the active one, then acts.
Public Class ADSetupTests
    ''' <summary>
    ''' Local MySQL test database; the constructor and the Sql and Row helpers connect to it
    ''' directly, while ADSetup reaches it through dsnCompStr.
    ''' </summary>
    Private Const TestDsn As String = "Server=127.0.0.1;Database=modinitstup_test;Uid=modinit;Pwd=modinit;SslMode=None"
    ''' <summary>
    ''' Texts of the message boxes answered by MsgOk, in the order they appeared; tests check it
    ''' after Run returns.
    ''' </summary>
    Private ReadOnly mMessages As New List(Of String)

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from freshly rebuilt tables
    ''' and the same session values that the example's Main reads from App.config.
    ''' </summary>
    Public Sub New()
        dsnCompType = "MYSQL"
        dsnCompStr = TestDsn
        sCompName = "Test Co"
        sUserId = "tester"
        sBranCode = "1"
        sMenudesc = "System Configuration"
        sComponentPath = IO.Path.GetDirectoryName(GetType(ADSetup).Assembly.Location)
        ' Dropping first keeps rows from an earlier test out of this one; adsetup.sql must then
        ' recreate all three tables, because the inserts below need branch and acctmast.
        Sql("DROP TABLE IF EXISTS adsetup, branch, acctmast")
        ' The script is read from the test output folder, so it has to be copied there with the
        ' build.
        Sql(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "adsetup.sql")))
        ' Branch 1 matches the session's sBranCode. The lookup lists rows by brancode, so "Down
        ' Return" moves from row 1 to row 2 and picks branch 2.
        Sql("INSERT INTO branch VALUES (@p0,@p1),(@p2,@p3)", 1, "Head Office", 2, "City")
        ' Accounts are listed by acctcode, so "Down Return" in an account lookup picks 1002.
        Sql("INSERT INTO acctmast VALUES (@p0,@p1),(@p2,@p3)", "1001", "Cash", "1002", "Bank")
    End Sub

    Private Shared Sub Sql(ByVal xQuery As String, ParamArray xValues() As Object)
        Using xCon As New MySqlConnection(TestDsn), xCmd As New MySqlCommand(xQuery, xCon)
            For i = 0 To xValues.Length - 1
                xCmd.Parameters.AddWithValue("@p" & i, xValues(i))
            Next
            xCon.Open()
            xCmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Reads one branch's adsetup row straight from the database, bypassing the form; Rows(0)
    ''' throws when that branch has no row.
    ''' </summary>
    Private Shared Function Row(ByVal xBranch As Integer) As DataRow
        Dim dT As New DataTable
        Using xAdp As New MySqlDataAdapter("select * from adsetup where brancode=@p0", TestDsn)
            xAdp.SelectCommand.Parameters.AddWithValue("@p0", xBranch)
            xAdp.Fill(dT)
        End Using
        Return dT.Rows(0)
    End Function

    ' Every run shares one STA thread, as the program's forms do: under Mono, runs on new threads
    ' lost keys and crashed the test host.
    Private Shared ReadOnly mRuns As New Concurrent.BlockingCollection(Of Action)

    ''' <summary>
    ''' The consumer thread runs the queued test bodies one at a time for the life of the process;
    ''' as a background thread, it does not keep the process alive after the tests end.
    ''' </summary>
    Shared Sub New()
        Dim xThread As New Thread(Sub()
                                      For Each xRun In mRuns.GetConsumingEnumerable
                                          xRun()
                                      Next
                                  End Sub)
        xThread.SetApartmentState(ApartmentState.STA)
        xThread.IsBackground = True
        xThread.Start()
    End Sub

    ' Runs a new ADSetup until it closes, and fails when a step's window never came.
    Private Sub Run(ParamArray xSteps() As (Kind As String, Act As Action(Of Form)))
        ' xNext counts the steps already started; only the STA thread changes it, and the test
        ' thread reads it after the run ends or times out.
        Dim xNext As Integer = 0
        Dim xError As Exception = Nothing
        Dim xStop As Boolean = False
        Dim xDone As New ManualResetEventSlim
        mRuns.Add(
            Sub()
                ' A Windows Forms timer ticks on the STA thread's message loop, so every 300 ms it
                ' can check Form.ActiveForm and reach forms without cross-thread calls.
                Dim xTimer As New System.Windows.Forms.Timer With {.Interval = 300}
                AddHandler xTimer.Tick,
                    Sub()
                        Dim f As Form = Form.ActiveForm
                        ' The test thread sets this after the timeout, which ends the stuck
                        ' message loop so the shared thread is free for the next test.
                        If xStop Then Application.ExitThread()
                        ' Steps match on the active form's class name only. Raising xNext before
                        ' the act runs keeps the next tick from starting the same step twice.
                        If f Is Nothing OrElse xNext >= xSteps.Length OrElse f.GetType.Name <> xSteps(xNext).Kind Then Exit Sub
                        Dim xAct = xSteps(xNext).Act
                        xNext += 1
                        ' Acted on from the message loop, so that a dialog the act opens still gets ticks.
                        f.BeginInvoke(Sub()
                                          Try
                                              xAct(f)
                                          Catch ex As Exception
                                              ' The error is kept and the loop ended, so Run
                                              ' rethrows it on the test thread, where xUnit
                                              ' reports it.
                                              xError = ex
                                              Application.ExitThread()
                                          End Try
                                      End Sub)
                    End Sub
                xTimer.Start()
                ' Blocks until ADSetup closes or ExitThread is called; every test here expects a
                ' HelpForm first, shown as a modal dialog inside this loop.
                Application.Run(New ADSetup)
                xTimer.Dispose()
                xDone.Set()
            End Sub)
        ' The whole run gets 30 seconds, then 5 more for ExitThread to take effect, before the
        ' test fails with the number of steps started.
        If Not xDone.Wait(30000) Then
            xStop = True
            xDone.Wait(5000)
            Assert.Fail("the form did not close after step " & xNext)
        End If
        If xError IsNot Nothing Then Throw xError
        ' Also fails when the form closed before all steps ran.
        Assert.Equal(xSteps.Length, xNext)
    End Sub

    ' Presses real keys through the X server (SendKeys drops Escape under Mono).
    Private Shared Sub TypeKeys(ByVal xKeys As String)
        ' xdotool takes key names separated by spaces, such as "Down Return", and sends them 100
        ' ms apart to whichever window has focus; WaitForExit makes the step last until all keys
        ' are sent.
        Process.Start("xdotool", "key --delay 100 " & xKeys).WaitForExit()
    End Sub

    Private Shared Function Press(ByVal xKind As String, ByVal xKeys As String) As (String, Action(Of Form))
        Return (xKind, Sub(f) TypeKeys(xKeys))
    End Function

    ''' <summary>
    ''' The cast to ADSetup holds because the step's kind makes it run only when the active form is
    ''' an ADSetup.
    ''' </summary>
    Private Shared Function OnForm(ByVal xAct As Action(Of ADSetup)) As (String, Action(Of Form))
        Return ("ADSetup", Sub(f) xAct(f))
    End Function

    ' Reads the message box's text as shown (Mono keeps it in msgbox_text) and presses Enter.
    Private Function MsgOk() As (String, Action(Of Form))
        Return ("MessageBoxForm",
                Sub(f)
                    mMessages.Add(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                    TypeKeys("Return")
                End Sub)
    End Function

    <Fact>
    Public Sub Open_ShowsBranchPickedInLookup_WithTitle()
        Dim xSeen As Object() = Nothing
        Run(Press("HelpForm", "Down Return"),
            OnForm(Sub(f)
                       xSeen = {f.brancode.Text, f.Text}
                       f.Close()
                   End Sub))
        ' "Down Return" picked branch 2, the second of the two branch rows.
        Assert.Equal(New Object() {"2", "System Configuration @ Test Co (tester) Ver. 1.0.0.0"}, xSeen)
    End Sub

    <Fact>
    Public Sub Load_BlankLookupShowsSessionBranch_FilledByTheRules()
        Sql("INSERT INTO adsetup(brancode,cashcode,defaloca,ageperd1,ageperd2,smsoption,emailoption,SwBrGlobal_Entry,SMSInvAmnt,commcode,FTP_HostName) " &
            "VALUES (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10)", 1, "1001", DBNull.Value, DBNull.Value, 45, 2, 1, 2, 1, " 1002 ", "ftp.test")
        Dim xSeen As Object() = Nothing
        Run(Press("HelpForm", "Escape"),
            OnForm(Sub(f)
                       xSeen = {f.brancode.Text, f.cashcode.Text, f.defaloca.Text, f.AgePerd1.Text, f.AgePerd2.Text, f.SMSOption.Checked,
                                f.eMailOption.Checked, f.SwBrByentry.Checked, f.SMSInvAmnt.Checked, f.commcode.Text, f.FTP_HostName.Text}
                       f.Close()
                   End Sub))
        ' Escape keeps the session branch 1. Per the expected values, a NULL defaloca shows as "0"
        ' but a NULL ageperd1 as "", the flag values 2, 1, 2 and 1 all show checked, and " 1002 "
        ' shows trimmed.
        Assert.Equal(New Object() {"1", "1001", "0", "", "45", True, True, True, True, "1002", "ftp.test"}, xSeen)
    End Sub

    <Fact>
    Public Sub Save_FirstSaveInsertsBranch_AndWritesGlobalsToEveryRow()
        Sql("INSERT INTO adsetup(brancode,cashcode,ageperd1,iscancel) VALUES (@p0,@p1,@p2,@p3)", 1, "1001", 10, 0)
        Run(Press("HelpForm", "Down Return"),
            OnForm(Sub(f)
                       f.cashcode.Text = "O'Neil"
                       f.defaloca.Text = ""
                       f.AgePerd1.Text = "30 days"
                       f.FTP_HostName.Text = "ftp.test"
                       f.SwBrByentry.Checked = True
                       f.cmdSav.PerformClick()
                   End Sub),
            MsgOk())
        Assert.Equal({"Configuration Saved ............ successfully!"}, mMessages)
        Dim xNew = Row(2), xOld = Row(1)
        ' Branch 2 gets a new row holding every field, with the quote in "O'Neil" kept and "30
        ' days" stored as 30. Branch 1 keeps its own cashcode but takes the shared ageperd1, FTP
        ' host and a checked branch-entry switch stored as 2.
        Assert.Equal(New Object() {"O'Neil", 0, 30, "ftp.test", 2}, {xNew!cashcode, xNew!defaloca, xNew!ageperd1, xNew!FTP_HostName, xNew!SwBrGlobal_Entry})
        Assert.Equal(New Object() {"1001", 30, "ftp.test", 2}, {xOld!cashcode, xOld!ageperd1, xOld!FTP_HostName, xOld!SwBrGlobal_Entry})
    End Sub

    <Fact>
    Public Sub Save_DatabaseError_ShowsMessageWithQuery_AndStaysOpen()
        Run(Press("HelpForm", "Escape"),
            OnForm(Sub(f)
                       f.cashcode.Text = New String("9"c, 30)
                       f.cmdSav.PerformClick()
                   End Sub),
            MsgOk(),
            OnForm(Sub(f) f.Close()))
        ' The test expects the update with thirty nines to fail. Its message has GetData's
        ' "message - query" shape, branch 1's cashcode stays NULL and the form stays open for the
        ' next step.
        Assert.Contains(" - Update adsetup Set cashcode='999", Assert.Single(mMessages))
        Assert.True(IsDBNull(Row(1)!cashcode))
    End Sub

    <Fact>
    Public Sub DatabaseError_OnOpen_ShowsMessage_AndOpensForSessionBranch()
        ' With an unknown database, the first message is the failed lookup query. Return on the
        ' empty grid picks nothing, since Pick needs a current row, and Escape closes it. The
        ' session's "1" then stays, and the second message is the failed load of branch 1.
        dsnCompStr = TestDsn.Replace("modinitstup_test", "no_such_db")
        Dim xBranch = ""
        Run(MsgOk(),
            Press("HelpForm", "Return Escape"),
            MsgOk(),
            OnForm(Sub(f)
                       xBranch = f.brancode.Text
                       f.Close()
                   End Sub))
        Assert.Contains("no_such_db", mMessages(0))
        Assert.EndsWith(" - select * from adsetup where brancode=1 ", mMessages(1))
        Assert.Equal("1", xBranch)
    End Sub

    <Theory>
    <InlineData("h_cashcode", "cashcode")>
    <InlineData("h_bankcode", "bankcode")>
    <InlineData("h_commcode", "commcode")>
    <InlineData("h_commcode2", "commcode2")>
    <InlineData("h_cartcode", "cartcode")>
    Public Sub AccountLookup_PickReplacesCode_EscKeepsIt(ByVal xButton As String, ByVal xBox As String)
        Dim xSeen As New List(Of String)
        ' Find with True searches nested containers too; the first control with that name is used.
        Dim xClick = Sub(f As ADSetup) CType(f.Controls.Find(xButton, True)(0), Button).PerformClick()
        Run(Press("HelpForm", "Escape"),
            OnForm(Sub(f)
                       f.Controls.Find(xBox, True)(0).Text = "OLD"
                       xClick(f)
                   End Sub),
            Press("HelpForm", "Escape"),
            OnForm(Sub(f)
                       xSeen.Add(f.Controls.Find(xBox, True)(0).Text)
                       xClick(f)
                   End Sub),
            Press("HelpForm", "Down Return"),
            OnForm(Sub(f)
                       xSeen.Add(f.Controls.Find(xBox, True)(0).Text)
                       f.Close()
                   End Sub))
        ' Escape left "OLD" in place; "Down Return" replaced it with the second account, 1002.
        Assert.Equal({"OLD", "1002"}, xSeen)
    End Sub

    ' 0 is the toolbar's Close, 1 File > Exit, 2 the Exit menu.
    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    <InlineData(2)>
    Public Sub Close_ClosesTheForm(ByVal xWhich As Integer)
        Run(Press("HelpForm", "Escape"),
            OnForm(Sub(f) Call New ToolStripItem() {f.cmdExt, f.ExitToolStripMenuItem2, f.ExitToolStripMenuItem}(xWhich).PerformClick()))
    End Sub

    <Fact>
    Public Sub Enter_InTextBox_MovesToNextField()
        Dim xFocus = ""
        Run(Press("HelpForm", "Escape"),
            OnForm(Sub(f)
                       f.cashcode.Focus()
                       ' The key reaches the focused cashcode box through the X server; the next
                       ' step reads which control then has focus.
                       TypeKeys("Return")
                   End Sub),
            OnForm(Sub(f)
                       xFocus = f.ActiveControl.Name
                       f.Close()
                   End Sub))
        Assert.Equal("bankcode", xFocus)
    End Sub
End Class
