Imports Xunit

' The form's tests share one thread at a time: Windows Forms under Mono wants no two at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test opens form1 from the build's output folder, which holds data\, as the program does.
''' </summary>
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Tests that drive the quiz window the way a user would: they click subject, set and time
    ''' radio buttons, press Start and the answer buttons, then read labels, OutBox and the timer.
    ''' xUnit builds a new instance of this class for each test, so every test gets a fresh form,
    ''' opened by the constructor and closed by Dispose. Clicks go through PerformClick. Timer ticks
    ''' are raised by hand through reflection, so tests never wait on real seconds. The last test
    ''' calls MojiHyouji directly to check how it lays out a reading over its base text.
    ''' </summary>
    Private ReadOnly form As New form1()

    Public Sub New()
        ' Sets the working directory before any click loads a workbook, so the form's relative
        ' data\ paths resolve against the output folder. This also undoes the ChDir("nosets") made
        ' by an earlier test.
        ChDir(AppDomain.CurrentDomain.BaseDirectory)
        ' Showing the form lets PerformClick raise Click, since it does nothing on a control that
        ' cannot be selected. WindowOpens also relies on the form being visible.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing each form keeps the tests from leaving windows open side by side.
        form.Close()
    End Sub

    <Fact>
    Public Sub WindowOpens()
        Assert.True(form.Visible)
        Assert.Equal("めざせ！パーフェクト", form.Text)
        Assert.NotNull(form.PictureBox1.Image)
        Assert.NotNull(form.PictureBox2.Image)
        Assert.NotNull(form.PictureBox3.Image)
        Assert.Same(form.MondaiLbl, form.MondaiMaelbl.Parent)
    End Sub

    <Fact>
    Public Sub ChoosingASubjectLoadsItsWorkbookWithSetOneInForce()
        form.kokugoRB.PerformClick()
        Assert.Equal("漢字の正しい読み方を選びましょう。", form.setumeiLbl.Text)
        ' Set 1 of 国語 has 5 questions, which is why the time-limit test expects 4 to remain after
        ' one answer.
        Assert.Equal("5", form.mondaisaidailbl.Text)
        Assert.Equal("漢字の読み", form.ichiRB.Text)
        Assert.Equal("反対の言葉", form.niRB.Text)
        Assert.True(form.niRB.Visible)
        Assert.False(form.sanRB.Visible)

        ' A set chosen under the last subject gives way to set 1 of the next.
        form.niRB.PerformClick()
        ' Switching subject after picking set 2 must re-check ichiRB and hide buttons for sets the
        ' new subject lacks.
        form.shakaiRB.PerformClick()
        Assert.True(form.ichiRB.Checked)
        Assert.Equal("日本の地理について正しいものを選びましょう。", form.setumeiLbl.Text)
        Assert.False(form.niRB.Visible)
        form.Startbtn.PerformClick()
        Assert.Contains("日本の首都はどこ？", form.MondaiLbl.Text)
    End Sub

    <Fact>
    Public Sub ChoosingASetShowsItAndTheQuizRunsIt()
        form.kokugoRB.PerformClick()
        form.niRB.PerformClick()
        Assert.Equal("反対の意味の言葉を選びましょう。", form.setumeiLbl.Text)
        ' Set 2 has 3 questions; the answering tests below use this set and count on that.
        Assert.Equal("3", form.mondaisaidailbl.Text)
        form.Startbtn.PerformClick()
        Assert.Contains("「大きい」の反対の言葉は？", form.MondaiLbl.Text)
    End Sub

    <Theory>
    <InlineData(0, "60")>
    <InlineData(1, "180")>
    <InlineData(2, "300")>
    <InlineData(3, "600")>
    Public Sub StartShowsTheFirstQuestionAndTheTimeAndLocksTheChoices(timeButton As Integer, seconds As String)
        form.kokugoRB.PerformClick()
        ' The theory's index 0 to 3 picks tm1RB to tm4RB, expected to show 60, 180, 300 and 600
        ' seconds.
        Dim buttons = {form.tm1RB, form.tm2RB, form.tm3RB, form.tm4RB}
        buttons(timeButton).PerformClick()
        form.Startbtn.PerformClick()
        ' MondaiLbl joins its parts with vbLf: the question number, a blank line, the question, a
        ' blank line, then one line per choice.
        Assert.Equal("第1問" & vbLf & vbLf & "「山」の読み方はどれ？" & vbLf & vbLf &
                     "１：やま" & vbLf & "２：かわ" & vbLf & "３：うみ", form.MondaiLbl.Text)
        Assert.Equal(seconds, form.TimerLbl.Text)
        Assert.Equal("やめる！", form.Startbtn.Text)
        Assert.True(form.Btn1.Enabled)
        Assert.False(form.shakaiRB.Enabled)
        Assert.False(form.niRB.Enabled)
        Assert.False(form.tm1RB.Enabled)
    End Sub

    <Fact>
    Public Sub StartWantsASubjectThatHasSets()
        ' With no subject chosen, Start shows a prompt instead of starting the quiz.
        form.Startbtn.PerformClick()
        Assert.Equal("教科を選択してください。", form.setumeiLbl.Text)

        ' nosets\data holds an 英語 workbook whose every slot is "未".
        ChDir("nosets")
        ' The workbook is now read from nosets\data, because the path is relative to the current
        ' directory.
        form.eigoRB.PerformClick()
        Assert.False(form.ichiRB.Visible)
        form.Startbtn.PerformClick()
        Assert.Equal("まだ，問題ができていません！他の教科を選択してください。", form.setumeiLbl.Text)
        Assert.Equal("スタート", form.Startbtn.Text)
        Assert.False(form.SeigenTimer.Enabled)
    End Sub

    <Fact>
    Public Sub AnsweringLogsTheChoiceUpdatesTheScoreAndShowsTheNextQuestion()
        form.kokugoRB.PerformClick()
        form.niRB.PerformClick()
        form.Startbtn.PerformClick()
        ' Btn2 is the right answer here: 1 of 3 is 33.33, shown as 33. The next Btn2 is wrong and
        ' leaves the score at 33.
        form.Btn2.PerformClick()
        ' Each log line holds the question number, a face for right or wrong, the question, and
        ' the chosen answer.
        Assert.Contains("1：(^O^)「大きい」の反対の言葉は？→小さい", form.OutBox.Text)
        Assert.Equal("33", form.tensulbl.Text)
        Assert.StartsWith("第2問", form.MondaiLbl.Text)
        form.Btn2.PerformClick()
        Assert.Contains("2：(+_+)「明るい」の反対の言葉は？→白い", form.OutBox.Text)
        Assert.Equal("33", form.tensulbl.Text)
        ' 2 of 3 is 66.67, rounded half up.
        form.Btn3.PerformClick()
        Assert.Equal("67", form.tensulbl.Text)
    End Sub

    <Fact>
    Public Sub TheLastAnswerShowsTheResultAndUnlocksTheChoices()
        form.kokugoRB.PerformClick()
        form.niRB.PerformClick()
        form.Startbtn.PerformClick()
        ' Answers 2, 1 and 3 are all correct; the rerun with 2, 2 and 3 gets 2 of 3.
        form.Btn2.PerformClick()
        form.Btn1.PerformClick()
        form.Btn3.PerformClick()
        Assert.Contains("クリアー！", form.OutBox.Text)
        Assert.False(form.Btn1.Enabled)
        Assert.True(form.shakaiRB.Enabled)
        Assert.True(form.niRB.Enabled)
        Assert.Equal("スタート", form.Startbtn.Text)

        form.Startbtn.PerformClick()
        form.Btn2.PerformClick()
        form.Btn2.PerformClick()
        form.Btn3.PerformClick()
        ' OutBox lines end in vbCrLf, while MondaiLbl uses vbLf.
        Assert.EndsWith("残念！" & vbCrLf & "（3問中2問正解です。)" & vbCrLf, form.OutBox.Text)
    End Sub

    <Fact>
    Public Sub TheTimeLimitCountsDownAndEndsTheQuiz()
        form.kokugoRB.PerformClick()
        form.Startbtn.PerformClick()
        form.Btn1.PerformClick()
        ' Sixty ticks bring the label from its starting value down to 0 while the quiz still runs;
        ' only the next tick ends it.
        For tick = 1 To 60
            TickTimer()
        Next
        Assert.Equal("0", form.TimerLbl.Text)
        Assert.True(form.Btn1.Enabled)
        ' Time runs out on question 2 of 5: 1 was answered and 4 remain.
        TickTimer()
        Assert.EndsWith("残念！" & vbCrLf & "（残り4問あります。1問中1問正解です。)" & vbCrLf, form.OutBox.Text)
        Assert.False(form.SeigenTimer.Enabled)
        Assert.False(form.Btn1.Enabled)
    End Sub

    <Fact>
    Public Sub StoppingMidQuizResetsIt()
        form.kokugoRB.PerformClick()
        form.Startbtn.PerformClick()
        form.Btn1.PerformClick()
        ' A second click on Startbtn, while it reads やめる！, stops the quiz instead of starting one.
        form.Startbtn.PerformClick()
        Assert.EndsWith("途中で中断されました" & vbCrLf, form.OutBox.Text)
        Assert.Equal("", form.MondaiLbl.Text)
        Assert.False(form.Btn1.Enabled)
        Assert.False(form.SeigenTimer.Enabled)
        Assert.True(form.shakaiRB.Enabled)
        Assert.Equal("スタート", form.Startbtn.Text)
        form.Startbtn.PerformClick()
        Assert.StartsWith("第1問", form.MondaiLbl.Text)
    End Sub

    <Fact>
    Public Sub ReadingDisplayCentresTheShorterOfAReadingAndItsBase()
        ' ^よ^ puts よ on the reading line over blanks; かんじ (6 bytes) over 漢字 (4 bytes) pads
        ' the base with one space each side.
        Dim main = "^よ^*かんじ/漢字*", lines = ""
        ' MojiHyouji rewrites both arguments. main keeps one ─ per reading group, and lines gets a
        ' reading line and a base line joined by vbLf.
        form.MojiHyouji(main, lines)
        Assert.Equal("  ─", main)
        Assert.Equal("よかんじ" & vbLf & "     漢字 ", lines)

        main = "*か/漢字*"
        ' lines still holds the previous result, so this checks that the call replaces it rather
        ' than appending to it. Here か (2 bytes) sits over 漢字 (4 bytes) and is padded by one space
        ' on each side.
        form.MojiHyouji(main, lines)
        Assert.Equal("─", main)
        Assert.Equal(" か " & vbLf & "漢字", lines)

        ' A second group is measured and shown alone, not after the first group's text.
        main = "*かわ/川*と*うみ/海*"
        form.MojiHyouji(main, lines)
        Assert.Equal("─と─", main)
        Assert.Equal("かわ    うみ" & vbLf & " 川      海 ", lines)
    End Sub

    Private Sub TickTimer()
        ' OnTick is not public on Timer; invoking it raises Tick at once, with no message loop and
        ' no waiting.
        form.SeigenTimer.GetType().GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(form.SeigenTimer, {EventArgs.Empty})
    End Sub
End Class
