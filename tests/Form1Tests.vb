''' <summary>
''' Plays Form1 in-process as xUnit facts: each test opens a form through Shown or Started, which
''' registers it so Dispose can close it, then plays rounds by selecting tabs, clicking buttons and
''' reading labels. Draw finds the question a round shows by matching the label's opening text
''' against Key, so Answer can give the right or a wrong answer on purpose. Click wraps every
''' interaction with a short timer that records and closes each message box, leaving caption and
''' text in boxes for later assertions. The clock test raises ticks directly instead of waiting.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ' A row for each question a round can draw: round|start of the question|right answer (the radio
    ' button to check, or the text to type)|hint.
    Private Shared ReadOnly Key As String() = {
        "1|烏龜|rb13|與成語有關。", "1|一面打牌|rb11|打牌和捉象棋會點？", "1|小瑪|rb12|記唔記得喜瑪拉雅山？",
        "2|潮州二胡|rb21|在別人眼中，二胡是... ...", "2|濕水棉花|rb22|棉花濕左會... ...",
        "2|半天雲裏|rb21|天空雲裏有... ...", "2|一頭栽|rb24|炭，即是... ...",
        "3|千連田|重|這是一個連體字。", "3|真丟人|直|丟=失去?", "3|田中|十|田的中央?", "3|一點一橫|卒|這在象棋中也有。",
        "4|數字3|三番兩次|重點是「翻」。", "4|聾|充耳不聞|聾=聽不見?", "4|愚公|開門見山|想起《愚公移山》。",
        "4|不考慮|瞻前顧後|不考慮中間，就是只考慮... ...", "4|廣東人|南腔北調|聲音和聲調?",
        "5|一對天竺鼠|rb51|", "5|工人|rb54|", "5|中國人吃|rb52|", "5|中國古代|rb53|", "5|春秋|rb51|"}

    ''' <summary>
    ''' Every form a test opens, so Dispose can close the ones still open even when an assertion
    ''' failed midway.
    ''' </summary>
    Private ReadOnly forms As New List(Of Form1)
    ' Each message box closed, as its caption and text.
    Private ReadOnly boxes As New List(Of String)

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Forms a test has already closed, such as those ended in QuitClosesTheWindow, are
        ' skipped.
        For Each f In forms.Where(Function(x) Not x.IsDisposed)
            f.Close()
        Next
    End Sub

    Private Function Shown(f As Form1) As Form1
        forms.Add(f)
        f.Show()
        Return f
    End Function

    Private Function Started() As Form1
        Dim f = Shown(New Form1())
        f.bt01.PerformClick()
        Return f
    End Function

    Private Shared Function Find(f As Form1, name As String) As Control
        ' The second argument searches nested containers, since round controls sit inside tab
        ' pages; Single fails the test at once on a missing or duplicated name.
        Return f.Controls.Find(name, True).Single()
    End Function

    ' The radio buttons or the text box that answer round n.
    Private Shared Function Answers(f As Form1, n As Integer) As Control()
        ' Rounds 3 and 4 are answered by typing into tb3 or tb4; the others have four radio
        ' buttons, e.g. n = 2 gives rb21 to rb24.
        Return If(n = 3 OrElse n = 4, {Find(f, "tb" & n)}, Enumerable.Range(1, 4).Select(Function(i) Find(f, "rb" & n & i)).ToArray())
    End Function

    ' Clicks a button or menu item, or raises a label's click or the timer's tick through its protected
    ' On method, closing each message box that opens meanwhile.
    Private Sub Click(target As Object, Optional onMethod As String = Nothing)
        ' A message box is modal and blocks PerformClick until closed, but timer ticks still run
        ' in its message loop, so this timer, started before the click, is what lets the call
        ' return.
        Dim closer As New Timer With {.Interval = 20}
        AddHandler closer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(x) TypeOf x IsNot Form1).ToList()
                    ' The text is read by reflection from the box form's non-public msgbox_text
                    ' field.
                    boxes.Add(box.Text & ":" & CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                    box.Close()
                Next
            End Sub
        closer.Start()
        If onMethod Is Nothing Then
            target.PerformClick()
        Else
            ' Labels and timers have no public PerformClick, so the named protected On method is
            ' invoked with empty event args, raising the event as a real click or tick would.
            target.GetType().GetMethod(onMethod, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
        End If
        ' Stopping the closer here keeps it from closing boxes opened by a later call.
        closer.Dispose()
    End Sub

    ' Opens round n's tab, starts the round and returns the key row of the question it shows.
    Private Function Draw(f As Form1, n As Integer) As String()
        ' PerformClick does nothing unless the button can be selected, which needs its tab page
        ' shown, so the tab is opened first.
        f.TabControl1.SelectedIndex = n - 1
        Click(Find(f, "bt" & n))
        Dim question = Find(f, "lb" & n).Text
        ' E.g. a round 3 label starting with 田中 yields {"3", "田中", "十", "田的中央?"}; Single fails if
        ' the question matches no row or several.
        Return Key.Select(Function(r) r.Split("|"c)).Single(Function(r) r(0) = CStr(n) AndAlso question.StartsWith(r(1)))
    End Function

    ' Gives the drawn question's right answer, or a wrong one, confirms it and returns the score shown.
    Private Function Answer(f As Form1, n As Integer, row As String(), correct As Boolean) As String
        If n = 3 OrElse n = 4 Then
            ' The wrong text is the right one plus a space, so a 0 score shows that only the exact
            ' string counts, with no trimming.
            Find(f, "tb" & n).Text = row(2) & If(correct, "", " ")
        Else
            ' The wrong choice is rbn2 when the right one is rbn1 and rbn1 otherwise, e.g. right
            ' rb13 gives wrong rb11.
            Dim wrong = If(row(2) = "rb" & n & "1", "rb" & n & "2", "rb" & n & "1")
            DirectCast(Find(f, If(correct, row(2), wrong)), RadioButton).Checked = True
        End If
        ' btn1 confirms the round and Labeln then shows its score.
        Click(Find(f, "bt" & n & "1"))
        Return Find(f, "Label" & n).Text
    End Function

    ' Opens the last tab and clicks 送出成績.
    Private Sub SendResult(f As Form1)
        ' bt6 must be on the shown tab for PerformClick to act.
        f.TabControl1.SelectedTab = f.TabPage6
        Click(f.bt6)
    End Sub

    ' Round n scores 1 for the right answer and 0 for a wrong one, locks its answer on 確定 and
    ' shows the hint of the question drawn on 提示, even after another round has started.
    Private Sub CheckRound(n As Integer)
        For Each correct In {True, False}
            Dim f = Started()
            Dim row = Draw(f, n)
            ' Round 5 rows carry no hint, so only rounds 1 to 4 check one.
            If n < 5 Then
                ' Starts another round (n Mod 4 + 1, so 4 goes to 1) and returns to tab n, testing
                ' that the hint still belongs to the question drawn first.
                Draw(f, n Mod 4 + 1)
                f.TabControl1.SelectedIndex = n - 1
                Dim hint = Find(f, "lb" & n & "1")
                Click(hint, "OnClick")
                Assert.Equal(row(3), hint.Text)
            End If
            Assert.Equal(If(correct, "1", "0"), Answer(f, n, row, correct))
            Assert.All(Answers(f, n), Sub(c) Assert.False(c.Enabled))
            ' Only the last box is checked; earlier ones stay in the list.
            Assert.Equal("幫助:答案已提交" & vbCr & "請到下一環節", boxes.Last())
        Next
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindow()
        Dim state As String = Nothing
        ' Run blocks in the application's message loop, so this timer reads the window's state and
        ' closes it, which ends Run.
        Dim look As New Timer With {.Interval = 20}
        AddHandler look.Tick,
            Sub()
                look.Stop()
                Dim f = Application.OpenForms.OfType(Of Form1)().Single()
                ' Joins title, background image set, picture set, start button enabled and tab
                ' control visible.
                state = String.Join(",", f.Text, f.BackgroundImage IsNot Nothing, f.PictureBox1.Image IsNot Nothing, f.bt01.Enabled, f.TabControl1.Visible)
                f.Close()
            End Sub
        look.Start()
        Call New Global.TELBEDOR.My.MyApplication().Run({})
        Assert.Equal("問答遊戲,True,True,True,False", state)
    End Sub

    <Fact>
    Public Sub StartGameShowsTheRoundsAndRunsTheClock()
        Dim f = Started()
        Assert.True(f.TabControl1.Visible)
        Assert.True(f.Timer1.Enabled)
        For n = 1 To 5
            Assert.True(Find(f, "bt" & n).Enabled)
            Assert.All(Answers(f, n), Sub(c) Assert.True(c.Enabled))
        Next
        ' Once confirmed, an answer stays locked when 開始遊戲 is clicked again.
        Answer(f, 1, Draw(f, 1), True)
        Click(f.bt01)
        Assert.All(Answers(f, 1), Sub(c) Assert.False(c.Enabled))
    End Sub

    <Fact>
    Public Sub IQRoundScoresAndHints()
        CheckRound(1)
    End Sub

    <Fact>
    Public Sub SayingRoundScoresAndHints()
        CheckRound(2)
    End Sub

    <Fact>
    Public Sub CharacterRiddleScoresOnlyTheExactCharacter()
        CheckRound(3)
    End Sub

    <Fact>
    Public Sub IdiomRoundScoresOnlyTheExactIdiom()
        CheckRound(4)
    End Sub

    <Fact>
    Public Sub GeneralRoundScoresAndUnlocksTheResult()
        CheckRound(5)
        Dim f = Started()
        Dim row = Draw(f, 5)
        Assert.False(f.bt6.Enabled)
        Answer(f, 5, row, True)
        Assert.True(f.bt6.Enabled)
    End Sub

    <Fact>
    Public Sub ClockCountsAndEndsTheGameAfterTwoMinutes()
        Dim f = Started()
        ' Sixty ticks show 0:59 and the 61st shows 1:0, so the display reads one second less than
        ' the tick count.
        For i = 1 To 60
            Click(f.Timer1, "OnTick")
        Next
        Assert.Equal("0:59", f.Label0.Text & ":" & f.Label01.Text)
        Click(f.Timer1, "OnTick")
        Assert.Equal("1:0", f.Label0.Text & ":" & f.Label01.Text)
        For i = 62 To 120
            Click(f.Timer1, "OnTick")
        Next
        ' After 120 ticks the game still runs; the 121st stops the clock, locks every round, shows
        ' one box and enables bt6.
        Assert.True(f.Timer1.Enabled)
        Assert.True(f.rb11.Enabled)
        Click(f.Timer1, "OnTick")
        Assert.False(f.Timer1.Enabled)
        For n = 1 To 5
            Assert.False(Find(f, "bt" & n).Enabled)
            Assert.All(Answers(f, n), Sub(c) Assert.False(c.Enabled))
        Next
        Assert.Equal("幫助:時間到", boxes.Single())
        Assert.True(f.bt6.Enabled)
    End Sub

    <Fact>
    Public Sub ResultShowsTheTotalAndEndsTheGame()
        Dim f = Started()
        ' Round 4 is skipped and round 2 answered wrong, leaving rounds 1, 3 and 5 right for a
        ' total of 3.
        For Each n In {1, 2, 3, 5}
            Answer(f, n, Draw(f, n), n <> 2)
        Next
        SendResult(f)
        Assert.Equal("成績:你答對了3題" & vbCr & "你的運氣和智力都不錯，請向高分邁進！", boxes.Last())
        Assert.False(f.TabControl1.Enabled)
        Assert.False(f.bt01.Enabled)
        Assert.True(f.bt61.Visible)
    End Sub

    <Fact>
    Public Sub QuitClosesTheWindow()
        Dim f = Started()
        Answer(f, 5, Draw(f, 5), True)
        SendResult(f)
        ' bt61 is only visible once the result has been sent.
        Click(f.bt61)
        Assert.True(f.IsDisposed)
        f = Shown(New Form1())
        Click(f.結束遊戲ToolStripMenuItem)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpShowsTheRules()
        Click(Shown(New Form1()).遊戲說明ToolStripMenuItem)
        Assert.Equal("遊戲說明:這是一個問答遊戲" & vbCr & "遊戲分為五個部分，每部分一條問題" & vbCr & "按確定後答案不能更改" & vbCr & "限時兩分鐘" & vbCr & "努力爭取高分吧 ！", boxes.Single())
    End Sub

    <Fact>
    Public Sub EveryQuestionOfEveryRoundScoresOnlyItsRightAnswer()
        ' The test cannot choose which question Draw shows, so it starts games until every
        ' question of the round has been seen both right and wrong.
        For Each round In Key.Select(Function(r) r.Split("|"c)).GroupBy(Function(r) CInt(r(0)))
            ' Each question is to come up once answered right and once answered wrong.
            Dim seen As New HashSet(Of String)
            For tries = 1 To 200
                If seen.Count = 2 * round.Count() Then Exit For
                Dim f = Started()
                Dim row = Draw(f, round.Key)
                ' Odd tries answer right and even tries wrong.
                Dim correct = tries Mod 2 = 1
                Assert.Equal(If(correct, "1", "0"), Answer(f, round.Key, row, correct))
                seen.Add(row(1) & correct)
                f.Close()
            Next
            ' Fails if 200 tries did not cover each question both ways.
            Assert.Equal(2 * round.Count(), seen.Count)
        Next
    End Sub

    <Fact>
    Public Sub EachTotalGetsItsComment()
        Dim comments = {"你的運氣和智力都不太好，請再接再厲！", "你有少少運氣，希望下一次能做得更好！",
                        "你運氣和智力都有，但仍是不足，請再加把勁！", "你的運氣和智力都不錯，請向高分邁進！",
                        "離勝利只有一步之遙，你還欠缺少少運氣，請加油！", "恭喜你獲得滿分，但請不要自滿，期待你更上一層樓！！！"}
        For total = 0 To 5
            Dim f = Started()
            For n = 1 To 5
                ' n <= total answers the first total rounds right, e.g. total 2 gets rounds 1 and
                ' 2 right and 3 to 5 wrong, so comments(total) is the expected comment.
                Answer(f, n, Draw(f, n), n <= total)
            Next
            SendResult(f)
            Assert.Equal("成績:你答對了" & total & "題" & vbCr & comments(total), boxes.Last())
            f.Close()
        Next
    End Sub
End Class
