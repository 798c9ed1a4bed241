''' <summary>
''' A five-round timed quiz in which each round draws a random question and the player confirms an
''' answer, with all results summed at the end. bt01_Click must run first, because it enables the
''' inputs and starts Timer1. In each round a draw button fills a label and either four radio
''' options or a text box, and it stores a hint in a field that a click on the hint label reveals. A
''' confirm button checks the entry against that round's key, writes a 0 or 1 score to a label and
''' locks the inputs. The question numbers, hints, scores and time counters are form fields shared
''' by these handlers, and bt6_Click reads all five scores to pick a closing comment.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Each hint is set by its round's draw handler and read only by that round's hint label click;
    ''' comment is set and used only in bt6_Click.
    ''' </summary>
    Dim hint1, hint2, hint3, hint4, comment As String
    ''' <summary>
    ''' Each questionN is 0 until its draw runs, and 0 matches no branch of the answer key, so
    ''' confirming before drawing scores 0. seconds and minutes are advanced only by Timer1_Tick.
    ''' </summary>
    Dim question1, question2, question3, question4, question5, score1, score2, score3, score4, score5, seconds, minutes, total As Integer

    Private Sub bt01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt01.Click
        ' The sound loops in the background, and no handler in this form stops it.
        My.Computer.Audio.Play(My.Resources.telbedor, AudioPlayMode.BackgroundLoop)
        TabControl1.Visible = True
        ' The inputs of all five rounds are enabled at once, so rounds can be played in any order.
        rb11.Enabled = True
        rb12.Enabled = True
        rb13.Enabled = True
        rb14.Enabled = True
        rb21.Enabled = True
        rb22.Enabled = True
        rb23.Enabled = True
        rb24.Enabled = True
        rb51.Enabled = True
        rb52.Enabled = True
        rb53.Enabled = True
        rb54.Enabled = True
        tb3.Enabled = True
        tb4.Enabled = True
        bt1.Enabled = True
        bt2.Enabled = True
        bt3.Enabled = True
        bt4.Enabled = True
        bt5.Enabled = True
        ' A game starts once, so confirmed answers stay locked.
        bt01.Enabled = False
        ' seconds and minutes are not reset here, so enabling the timer continues from the
        ' current count.
        Timer1.Enabled = True
    End Sub

    Private Sub bt0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub bt1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt1.Click
        ' Hiding bt1 means the question is drawn once per game, so question1 stays fixed until the
        ' confirm click reads it.
        bt1.Visible = False
        ' The confirm button and the hint label are shown together with the question, so a round
        ' can be confirmed after its draw.
        bt11.Visible = True
        lb1.Visible = True
        lb11.Visible = True
        rb11.Visible = True
        rb12.Visible = True
        rb13.Visible = True
        rb14.Visible = True
        ' Randomize seeds Rnd from the system timer, so the draws differ between runs.
        Randomize()
        ' Rnd returns a value in [0, 1), so 3 * Rnd() is in [0, 3), Int floors it to 0, 1 or 2,
        ' and +1 gives 1 to 3. For example, Rnd() = 0.7 gives 2.1, then 2, then question 3.
        question1 = Int(3 * Rnd()) + 1
        If question1 = 1 Then
            lb1.Text = "烏龜的心長得像什麼?"
            rb11.Text = "人參"
            rb12.Text = "龜"
            rb13.Text = "箭"
            rb14.Text = "龜是沒有心的"
            ' The hint is only stored here. It appears when lb11 is clicked.
            hint1 = "與成語有關。"
        ElseIf question1 = 2 Then
            lb1.Text = "一面打牌,一面捉象棋的高手。(猜中國歷史人物)"
            rb11.Text = "朱元璋"
            rb12.Text = "李煜"
            rb13.Text = "曹植"
            rb14.Text = "諸葛亮"
            hint1 = "打牌和捉象棋會點？"
        Else
            lb1.Text = "小瑪和小亞都相信小何。(猜一河流名稱) "
            rb11.Text = "恆河"
            rb12.Text = "亞馬遜河"
            rb13.Text = "黃河"
            rb14.Text = "尼羅河"
            hint1 = "記唔記得喜瑪拉雅山？"
        End If

    End Sub

    Private Sub lb11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb11.Click
        ' Until bt1_Click runs, hint1 is still unset, so the label shows no hint text.
        lb11.Text = hint1

    End Sub

    ''' <summary>
    ''' bt11 stays enabled after confirming. A second click rescores the same locked radio selection
    ''' and gives the same result.
    ''' </summary>
    Private Sub bt11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt11.Click
        ' Each round scores 0 or 1, which keeps the total between 0 and 5.
        score1 = 0
        ' The answer key is question1 = 1 → rb13, 2 → rb11, 3 → rb12. If an option text in
        ' bt1_Click moves, this table must move with it.
        If question1 = 1 And rb13.Checked = True Then
            score1 = score1 + 1

        ElseIf question1 = 2 And rb11.Checked = True Then
            score1 = score1 + 1
        ElseIf question1 = 3 And rb12.Checked = True Then
            score1 = score1 + 1
        Else
            score1 = 0
        End If
        ' The Integer score is converted to text implicitly for the label.
        Label1.Text = score1
        ' Disabling the radio buttons freezes the checked choice that any later confirm will read.
        rb11.Enabled = False
        rb12.Enabled = False
        rb13.Enabled = False
        rb14.Enabled = False

        MsgBox("答案已提交" & vbCr & "請到下一環節", MsgBoxStyle.OkOnly, "幫助")

    End Sub

    Private Sub bt2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt2.Click
        bt2.Visible = False
        bt21.Visible = True
        lb2.Visible = True
        lb21.Visible = True
        rb21.Visible = True
        rb22.Visible = True
        rb23.Visible = True
        rb24.Visible = True
        Randomize()
        ' Int(4 * Rnd()) + 1 gives 1 to 4, one value for each of the four ElseIf branches.
        question2 = Int(4 * Rnd()) + 1
        If question2 = 1 Then
            lb2.Text = "潮州二胡 -- "
            rb21.Text = "自己顧自己"
            rb22.Text = "嘈吵"
            rb23.Text = "潮爆"
            rb24.Text = "不用顧我們"
            hint2 = "在別人眼中，二胡是... ..."
        ElseIf question2 = 2 Then
            lb2.Text = "濕水棉花 --"
            rb21.Text = "彈得起"
            rb22.Text = "冇得彈"
            rb23.Text = "飄得起"
            rb24.Text = "冇得頂"
            hint2 = "棉花濕左會... ..."
        ElseIf question2 = 3 Then
            lb2.Text = "半天雲裏吊口袋 --"
            rb21.Text = "裝瘋"
            rb22.Text = "扮傻"
            rb23.Text = "下雨"
            rb24.Text = "冇暈"
            hint2 = "天空雲裏有... ..."
        Else
            lb2.Text = "一頭栽到炭堆裏 --"
            rb21.Text = "自找苦吃"
            rb22.Text = "討好不了"
            rb23.Text = "走運了"
            rb24.Text = "霉到頂"
            hint2 = "炭，即是... ..."
        End If

    End Sub

    Private Sub lb21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb21.Click
        lb21.Text = hint2

    End Sub

    Private Sub bt21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt21.Click
        ' If no radio button is checked, every branch fails and the score stays 0.
        score2 = 0
        ' The answer key is question2 = 1 and 3 → rb21, 2 → rb22, 4 → rb24.
        If question2 = 1 And rb21.Checked = True Then
            score2 = score2 + 1
        ElseIf question2 = 2 And rb22.Checked = True Then
            score2 = score2 + 1
        ElseIf question2 = 3 And rb21.Checked = True Then
            score2 = score2 + 1
        ElseIf question2 = 4 And rb24.Checked = True Then
            score2 = score2 + 1
        Else
            score2 = 0
        End If
        ' Label2 holds only this round's score. The total is computed later from the fields, not
        ' from the labels.
        Label2.Text = score2
        rb21.Enabled = False
        rb22.Enabled = False
        rb23.Enabled = False
        rb24.Enabled = False

        MsgBox("答案已提交" & vbCr & "請到下一環節", MsgBoxStyle.OkOnly, "幫助")

    End Sub

    Private Sub bt3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt3.Click
        bt3.Visible = False
        bt31.Visible = True
        lb3.Visible = True
        lb31.Visible = True
        tb3.Visible = True
        Randomize()
        ' The range is 1 to 4, which matches the four riddles and the four answers checked in
        ' bt31_Click.
        question3 = Int(4 * Rnd()) + 1
        If question3 = 1 Then
            lb3.Text = "千連田土連田。(猜一中文字)  "
            hint3 = "這是一個連體字。"
        ElseIf question3 = 2 Then
            lb3.Text = "真丟人。(猜一中文字)"
            hint3 = "丟=失去?"
        ElseIf question3 = 3 Then
            lb3.Text = "田中。(猜一中文字)"
            hint3 = "田的中央?"
        Else
            lb3.Text = "一點一橫長，兩人站中央，十字來墊底，非相也非將。(猜一中文字)"
            hint3 = "這在象棋中也有。"
        End If
    End Sub

    Private Sub lb31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb31.Click
        lb31.Text = hint3
    End Sub

    Private Sub bt31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt31.Click
        ' The answer key is question3 = 1 → 重, 2 → 直, 3 → 十, 4 → 卷... only as written in the
        ' comparisons below, so a riddle moved here must keep its answer aligned there.
        score3 = 0

        ' The comparison is an exact string match, so an empty box, a stray space or a different
        ' character scores 0.
        If question3 = 1 And tb3.Text = "重" Then
            score3 = score3 + 1
        ElseIf question3 = 2 And tb3.Text = "直" Then
            score3 = score3 + 1
        ElseIf question3 = 3 And tb3.Text = "十" Then
            score3 = score3 + 1
        ElseIf question3 = 4 And tb3.Text = "卒" Then
            score3 = score3 + 1
        Else
            score3 = 0
        End If
        Label3.Text = score3
        ' Only the text box is disabled. bt31 stays enabled, and confirming again rescores the
        ' same frozen text.
        tb3.Enabled = False

        MsgBox("答案已提交" & vbCr & "請到下一環節", MsgBoxStyle.OkOnly, "幫助")
    End Sub

    Private Sub bt5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt5.Click
        bt5.Visible = False
        bt51.Visible = True
        lb5.Visible = True
        rb51.Visible = True
        rb52.Visible = True
        rb53.Visible = True
        rb54.Visible = True
        Randomize()
        ' The range is 1 to 5, which matches the five branches here and the five cases in
        ' bt51_Click.
        question5 = Int(5 * Rnd()) + 1
        If question5 = 1 Then
            lb5.Text = "一對天竺鼠每兩個月生一對小天竺鼠，那麼一隻天竺鼠每四個月可以生幾隻天竺鼠？ "
            rb51.Text = "0隻"
            rb52.Text = "2隻"
            rb53.Text = "4隻"
            rb54.Text = "8隻"
        ElseIf question5 = 2 Then
            lb5.Text = "工人在前院挖了一個大洞，長四公尺、寬三公尺、深三公尺，那麼裡面有多少立方公尺的土？"
            rb51.Text = "36立方公尺"
            rb52.Text = "12立方公尺"
            rb53.Text = "9立方公尺"
            rb54.Text = "0立方公尺"
        ElseIf question5 = 3 Then
            lb5.Text = "中國人吃的飯多還是日本人吃的飯多？"
            rb51.Text = "日本人"
            rb52.Text = "中國人"
            rb53.Text = "都一樣"
            rb54.Text = "不知道"
        ElseIf question5 = 4 Then
            lb5.Text = "中國古代封建帝王往往有自己的「年號」，下列那個是正確的年號？"
            rb51.Text = "秦始皇"
            rb52.Text = "明太祖"
            rb53.Text = "清朝光緒"
            rb54.Text = "北魏孝文帝"
        Else
            ' vbCr splits the long question into a passage and the question line in the label.
            lb5.Text = "春秋晚期，鄭國的執政大夫將刑法鑄於銅鼎，公布使國人周知。此舉引發晉國貴族之疑慮，認為人民可有法律做為靠山，據此爭取自身權益。" & vbCr & "鄭國的改革與晉國貴族的疑慮，說明了當時社會的哪種現象？"
            rb51.Text = "平民興起漸成為國家中堅力量。"
            rb52.Text = "政府的行政權萎縮，民權增強。"
            rb53.Text = "貴族立法鎮壓百姓以維護封建。"
            rb54.Text = "司法解釋與裁量改由人民主導。"
        End If

    End Sub

    Private Sub bt51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt51.Click
        ' Round 5 is the only confirm that also enables bt6, besides the time-out in Timer1_Tick.
        score5 = 0
        ' The answer key is question5 = 1 and 5 → rb51, 2 → rb54, 3 → rb52, 4 → rb53.
        If question5 = 1 And rb51.Checked = True Then
            score5 = score5 + 1
        ElseIf question5 = 2 And rb54.Checked = True Then
            score5 = score5 + 1
        ElseIf question5 = 3 And rb52.Checked = True Then
            score5 = score5 + 1
        ElseIf question5 = 4 And rb53.Checked = True Then
            score5 = score5 + 1
        ElseIf question5 = 5 And rb51.Checked = True Then
            score5 = score5 + 1
        Else
            score5 = 0
        End If
        Label5.Text = score5
        rb51.Enabled = False
        rb52.Enabled = False
        rb53.Enabled = False
        rb54.Enabled = False

        MsgBox("答案已提交" & vbCr & "請到下一環節", MsgBoxStyle.OkOnly, "幫助")
        ' bt6 starts disabled, so the result can be shown only after this round is confirmed or
        ' the time runs out.
        bt6.Enabled = True
    End Sub

    Private Sub bt4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt4.Click
        bt4.Visible = False
        bt41.Visible = True
        lb4.Visible = True
        lb41.Visible = True
        tb4.Visible = True
        Randomize()
        ' Int(5 * Rnd()) + 1 gives 1 to 5. For example, Rnd() = 0.95 gives 4.75, then 4, then
        ' question 5.
        question4 = Int(5 * Rnd()) + 1
        If question4 = 1 Then
            lb4.Text = "數字3在路上走呀走，翻了一個跟斗，又接著翻了一個。(猜一成語)  "
            hint4 = "重點是「翻」。"
        ElseIf question4 = 2 Then
            lb4.Text = "聾。(猜一成語)"
            hint4 = "聾=聽不見?"
        ElseIf question4 = 3 Then
            lb4.Text = "愚公之家。(猜一成語)"
            hint4 = "想起《愚公移山》。"
        ElseIf question4 = 4 Then
            lb4.Text = "不考慮中間。(猜一成語)"
            hint4 = "不考慮中間，就是只考慮... ..."
        Else
            lb4.Text = "廣東人唱京劇。(猜一成語)"
            hint4 = "聲音和聲調?"
        End If

    End Sub

    Private Sub lb41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb41.Click
        lb41.Text = hint4
    End Sub

    Private Sub bt41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt41.Click
        ' The answer key is question4 = 1 → 三番兩次, 2 → 充耳不聞, 3 → 開門見山, 4 → 瞻前顧後, 5 → 南腔北調.
        score4 = 0

        ' The whole four-character idiom must match exactly. Extra spaces or partial answers score
        ' 0.
        If question4 = 1 And tb4.Text = "三番兩次" Then
            score4 = score4 + 1
        ElseIf question4 = 2 And tb4.Text = "充耳不聞" Then
            score4 = score4 + 1
        ElseIf question4 = 3 And tb4.Text = "開門見山" Then
            score4 = score4 + 1
        ElseIf question4 = 4 And tb4.Text = "瞻前顧後" Then
            score4 = score4 + 1
        ElseIf question4 = 5 And tb4.Text = "南腔北調" Then
            score4 = score4 + 1
        Else
            score4 = 0
        End If
        Label4.Text = score4
        ' Only tb4 is locked. A second click on bt41 recomputes the same score from the frozen
        ' text.
        tb4.Enabled = False

        MsgBox("答案已提交" & vbCr & "請到下一環節", MsgBoxStyle.OkOnly, "幫助")

    End Sub

    Private Sub 遊戲說明ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 遊戲說明ToolStripMenuItem.Click
        ' vbCr breaks the rules into separate lines inside one message box.
        MsgBox("這是一個問答遊戲" & vbCr & "遊戲分為五個部分，每部分一條問題" & vbCr & "按確定後答案不能更改" & vbCr & "限時兩分鐘" & vbCr & "努力爭取高分吧 ！", MsgBoxStyle.OkOnly, "遊戲說明")

    End Sub

    Private Sub 結束遊戲ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 結束遊戲ToolStripMenuItem.Click
        ' The form closes directly, without computing or showing a score.
        Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Both labels show the count before it is incremented, so the display runs one second
        ' behind seconds.
        Label0.Text = minutes
        Label01.Text = seconds
        seconds = seconds + 1
        ' The time-out check is an ElseIf, so it runs only on a tick where seconds did not just
        ' wrap. Ticks 60 and 120 wrap seconds to 0 and raise minutes to 1 and then 2. Tick 121
        ' moves seconds to 1 and ends the game, about 121 seconds after the start.
        If seconds = 60 Then
            seconds = 0
            minutes = minutes + 1
        ElseIf minutes = 2 Then
            ' Every input and confirm button is disabled, so no score can change after the time
            ' runs out. Rounds that were never confirmed keep a score of 0.
            rb11.Enabled = False
            rb12.Enabled = False
            rb13.Enabled = False
            rb14.Enabled = False
            rb21.Enabled = False
            rb22.Enabled = False
            rb23.Enabled = False
            rb24.Enabled = False
            rb51.Enabled = False
            rb52.Enabled = False
            rb53.Enabled = False
            rb54.Enabled = False
            tb3.Enabled = False
            tb4.Enabled = False
            bt1.Enabled = False
            bt2.Enabled = False
            bt3.Enabled = False
            bt4.Enabled = False
            bt5.Enabled = False
            bt11.Enabled = False
            bt21.Enabled = False
            bt31.Enabled = False
            bt41.Enabled = False
            bt51.Enabled = False
            ' bt6 is enabled here, so the result can be shown even if round 5 was never confirmed.
            bt6.Enabled = True
            ' Stopping the timer before the modal message box keeps further ticks from repeating
            ' this branch while the box is open.
            Timer1.Stop()
            MsgBox("時間到", MsgBoxStyle.OkOnly, "幫助")

        End If
    End Sub

    Private Sub bt6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt6.Click
        ' Stopping here keeps a later time-out from disabling controls or showing a message after
        ' the result is shown.
        Timer1.Stop()
        ' A round that was never confirmed adds its default score of 0. For example, rounds 1, 3
        ' and 5 right gives total = 3.
        total = score1 + score2 + score3 + score4 + score5
        ' Each score is 0 or 1, so total is 0 to 5, and the final Else covers only 5.
        If total = 0 Then
            comment = "你的運氣和智力都不太好，請再接再厲！"
        ElseIf total = 1 Then
            comment = "你有少少運氣，希望下一次能做得更好！"
        ElseIf total = 2 Then
            comment = "你運氣和智力都有，但仍是不足，請再加把勁！"
        ElseIf total = 3 Then
            comment = "你的運氣和智力都不錯，請向高分邁進！"
        ElseIf total = 4 Then
            comment = "離勝利只有一步之遙，你還欠缺少少運氣，請加油！"
        Else
            comment = "恭喜你獲得滿分，但請不要自滿，期待你更上一層樓！！！"
        End If
        ' The Integer total is concatenated into the message by implicit conversion.
        MsgBox("你答對了" & total & "題" & vbCr & comment, MsgBoxStyle.OkOnly, "成績")
        ' bt61 is made visible only after a result, which gives a way to close once the quiz is
        ' locked.
        bt61.Visible = True
        bt01.Enabled = False
        ' Disabling TabControl1 disables the controls it contains, so no round can be replayed.
        ' bt01 is disabled again, so no new game can start in this form.
        TabControl1.Enabled = False
    End Sub

    Private Sub bt61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt61.Click
        ' Closes the form after the result, the same as the exit menu item.
        Close()
    End Sub
End Class
