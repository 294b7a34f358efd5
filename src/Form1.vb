' Runs a timed three-choice quiz in a Windows form. Picking a subject loads its workbook into
' form-level arrays holding up to ten question sets of up to fifty questions each, and picking a
' set shows its size and description. Start shows the first question and begins a one-second
' countdown. Each answer button scores the current question through KotaeAwase, then either shows
' the next one through MondaiSakusei or ends the run with Seiseki, which the timer also calls at
' zero. endFlg records whether a run is in progress, and damecheck and modosucheck lock and unlock
' the selectors around each run.
Imports System.Text
Public Class form1

    ''' <summary>
    ''' i and j are form fields, used as loop counters by MojiHyouji and excelInput.
    ''' </summary>
    Dim i, j As Integer
    ''' <summary>
    ''' noA is the chosen choice and noC the right one for the question on screen. mondaiCnt is that
    ''' question's 1-based number, mondaiMax the size of the set and seikaiCnt the correct answers
    ''' so far. timeMax and timeCnt count seconds.
    ''' </summary>
    Dim noA, noC, mondaiCnt, mondaiMax, seikaiCnt, timeMax, timeCnt As Long
    ''' <summary>
    ''' 1 while idle and 0 while a run is in progress; Startbtn_Click uses it to decide between
    ''' starting and stopping.
    ''' </summary>
    Dim endFlg As Integer
    ''' <summary>
    ''' Selected set number, 1 to 10, used as the first index of every question array.
    ''' </summary>
    Dim type As Long
    Dim exlfilename As String
    ''' <summary>
    ''' Indexed by set 1 to 10; element 0 is never filled. A set named "未" is treated as absent.
    ''' </summary>
    Dim mondaiName(10), mondaisetumei(10) As String
    ''' <summary>
    ''' Indexed by set and question 1 to 50, with sentakushi also indexed by choice 1 to 3; seikai
    ''' holds the right choice number as text.
    ''' </summary>
    Dim mondai(10, 50), sentakushi(10, 3, 50), seikai(10, 50) As String
    ''' <summary>
    ''' Number of questions loaded for each set, capped at 50 by excelInput.
    ''' </summary>
    Dim mondaiSaidai(10) As Long

    ''' <summary>
    ''' Shows only the set buttons whose name is not "未" and labels them with that name. Hidden
    ''' buttons are also disabled, so they cannot be picked.
    ''' </summary>
    Public Sub modosucheck()
        kokugoRB.Enabled = True
        shakaiRB.Enabled = True
        sugakuRB.Enabled = True
        rikaRB.Enabled = True
        eigoRB.Enabled = True

        If mondaiName(1) <> "未" Then
            ichiRB.Enabled = True
            ichiRB.Visible = True
            ichiRB.Text = mondaiName(1)
        Else
            ichiRB.Text = ""
            ichiRB.Enabled = False
            ichiRB.Visible = False
        End If
        If mondaiName(2) <> "未" Then
            niRB.Enabled = True
            niRB.Visible = True
            niRB.Text = mondaiName(2)
        Else
            niRB.Text = ""
            niRB.Enabled = False
            niRB.Visible = False
        End If
        If mondaiName(3) <> "未" Then
            sanRB.Enabled = True
            sanRB.Visible = True
            sanRB.Text = mondaiName(3)
        Else
            sanRB.Text = ""
            sanRB.Enabled = False
            sanRB.Visible = False
        End If
        If mondaiName(4) <> "未" Then
            yonRB.Enabled = True
            yonRB.Visible = True
            yonRB.Text = mondaiName(4)
        Else
            yonRB.Text = ""
            yonRB.Enabled = False
            yonRB.Visible = False
        End If
        If mondaiName(5) <> "未" Then
            goRB.Enabled = True
            goRB.Visible = True
            goRB.Text = mondaiName(5)
        Else
            goRB.Text = ""
            goRB.Enabled = False
            goRB.Visible = False
        End If
        If mondaiName(6) <> "未" Then
            rokuRB.Enabled = True
            rokuRB.Visible = True
            rokuRB.Text = mondaiName(6)
        Else
            rokuRB.Text = ""
            rokuRB.Enabled = False
            rokuRB.Visible = False
        End If
        If mondaiName(7) <> "未" Then
            nanaRB.Enabled = True
            nanaRB.Visible = True
            nanaRB.Text = mondaiName(7)
        Else
            nanaRB.Text = ""
            nanaRB.Enabled = False
            nanaRB.Visible = False
        End If
        If mondaiName(8) <> "未" Then
            hachiRB.Enabled = True
            hachiRB.Visible = True
            hachiRB.Text = mondaiName(8)
        Else
            hachiRB.Text = ""
            hachiRB.Enabled = False
            hachiRB.Visible = False
        End If
        If mondaiName(9) <> "未" Then
            kuRB.Enabled = True
            kuRB.Visible = True
            kuRB.Text = mondaiName(9)
        Else
            kuRB.Text = ""
            kuRB.Enabled = False
            kuRB.Visible = False
        End If
        If mondaiName(10) <> "未" Then
            juuRB.Enabled = True
            juuRB.Visible = True
            juuRB.Text = mondaiName(10)
        Else
            juuRB.Text = ""
            juuRB.Enabled = False
            juuRB.Visible = False
        End If

        tm1RB.Enabled = True
        tm2RB.Enabled = True
        tm3RB.Enabled = True
        tm4RB.Enabled = True
    End Sub

    ''' <summary>
    ''' Locks every subject, set and time button during a run, so type and the loaded arrays cannot
    ''' change under it.
    ''' </summary>
    Public Sub damecheck()

        kokugoRB.Enabled = False
        shakaiRB.Enabled = False
        sugakuRB.Enabled = False
        rikaRB.Enabled = False
        eigoRB.Enabled = False

        ichiRB.Enabled = False
        niRB.Enabled = False
        sanRB.Enabled = False
        yonRB.Enabled = False
        goRB.Enabled = False
        rokuRB.Enabled = False
        nanaRB.Enabled = False
        hachiRB.Enabled = False
        kuRB.Enabled = False
        juuRB.Enabled = False

        tm1RB.Enabled = False
        tm2RB.Enabled = False
        tm3RB.Enabled = False
        tm4RB.Enabled = False
    End Sub
    '比例フォントの日本語仮名交じり整列表示プログラム
    Public Sub MojiHyouji(ByRef Moji1 As String, ByRef Moji2 As String)
        Dim Mojitmp As String, Mojicnt As Integer, MojiKakko, Mojislash, huri, Mojioya As String
        Dim onFlg, slFlg As Integer
        Dim a As String

        a = ""
        Mojitmp = ""
        huri = ""
        MojiKakko = ""
        Mojislash = ""
        Mojioya = ""
        onFlg = 0 : slFlg = 0
        ' Walks Moji1 one character at a time with 1-based Mid. A "^" toggles onFlg, and
        ' characters between a pair of them go to the reading line. In a "*reading/base*" group,
        ' slFlg becomes 1 at "*" and 2 at "/", and the two parts collect in Mojislash and Mojioya.
        Mojicnt = Len(Moji1)
        For i = 1 To Mojicnt
            a = Mid(Moji1, i, 1)
            If a = "^" Then
                If onFlg = 0 Then
                    onFlg = 1
                Else
                    If onFlg = 1 Then
                        onFlg = 0
                    End If
                End If
            ElseIf a = "*" Then
                ' A "*" while slFlg is still 1 changes nothing, so a group closes only after its
                ' "/" has been seen.
                If slFlg = 0 Then
                    slFlg = 1
                End If

                ' On the closing "*", slFlg briefly holds the byte-width difference and is then
                ' reset to 0, and the group's reading and base are cleared for the next group.
                If slFlg = 2 Then
                    ' Centres the narrower part over or under the wider one, using Shift_JIS byte
                    ' counts as widths. Example: *かんじ/漢字* measures 6 and 4 bytes, a difference of
                    ' 2. huri gets かんじ, MojiKakko gets " 漢字 ", and Mojitmp gets one ─.
                    If Encoding.GetEncoding("Shift_JIS").GetByteCount(Mojislash) _
                    > Encoding.GetEncoding("Shift_JIS").GetByteCount(Mojioya) Then
                        slFlg = Encoding.GetEncoding("Shift_JIS").GetByteCount(Mojislash) _
                        - Encoding.GetEncoding("Shift_JIS").GetByteCount(Mojioya)
                        huri = huri + Mojislash
                        MojiKakko = MojiKakko + Space(slFlg \ 2) + Mojioya + Space(slFlg \ 2 + slFlg Mod 2)
                    Else
                        slFlg = Encoding.GetEncoding("Shift_JIS").GetByteCount(Mojioya) _
                        - Encoding.GetEncoding("Shift_JIS").GetByteCount(Mojislash)
                        huri = huri + Space(slFlg \ 2) + Mojislash + Space(slFlg \ 2 + slFlg Mod 2)
                        MojiKakko = MojiKakko + Mojioya
                    End If
                    ' Adds one ─ per two bytes of difference, so an odd difference rounds down.
                    Mojitmp = Mojitmp + StrDup(slFlg \ 2, "─")
                    slFlg = 0
                    Mojislash = "" : Mojioya = ""
                End If
            ElseIf a = "/" Then
                If slFlg = 1 Then
                    slFlg = 2
                End If
            Else
                ' A plain character goes to the base line. The other two lines get its byte width
                ' in spaces, doubled unless i Mod 5 is 3. Example: a full-width 日 at i = 1 adds
                ' four spaces to each line.
                If onFlg = 0 And slFlg = 0 Then
                    Mojitmp = Mojitmp + a
                    a = Space(Encoding.GetEncoding("Shift_JIS").GetByteCount(a))
                    If i Mod 5 <> 3 Then
                        a = a + a
                    End If
                    huri = huri + a
                    MojiKakko = MojiKakko + a
                ElseIf onFlg = 1 And slFlg = 0 Then
                    huri = huri + a
                    a = Space(Encoding.GetEncoding("Shift_JIS").GetByteCount(a))
                    Mojitmp = Mojitmp + a
                    MojiKakko = MojiKakko + a + a
                ElseIf onFlg = 0 And slFlg = 1 Then
                    ' When onFlg is 1 and slFlg is not 0, no branch matches and the character is
                    ' dropped.
                    Mojislash = Mojislash + a
                ElseIf onFlg = 0 And slFlg = 2 Then
                    Mojioya = Mojioya + a
                End If
            End If
        Next i

        ' Both parameters are ByRef, so the caller's own variables receive the base line and the
        ' two upper lines.
        Moji1 = Mojitmp
        Moji2 = huri + vbLf + MojiKakko

    End Sub
    Public Sub MondaiSakusei()


        Dim HenkanQs, henkanPrn, HenkanQuest As String
        ' Advances first, so callers reset mondaiCnt to 0 before the first call.
        mondaiCnt += 1
        henkanPrn = "第" & mondaiCnt & "問"
        HenkanQuest = henkanPrn & vbLf & vbLf

        henkanPrn = mondai(type, mondaiCnt)
        HenkanQuest += henkanPrn & vbLf & vbLf

        henkanPrn = "１：" + sentakushi(type, 1, mondaiCnt)
        HenkanQs = ""
        HenkanQuest += henkanPrn & vbLf
        henkanPrn = "２：" + sentakushi(type, 2, mondaiCnt)
        HenkanQuest += henkanPrn & vbLf
        henkanPrn = "３：" + sentakushi(type, 3, mondaiCnt)
        ' Only the third choice goes through MojiHyouji, which replaces henkanPrn with its base
        ' line, stripping the ^ and * markup.
        Call MojiHyouji(henkanPrn, HenkanQs)
        HenkanQuest += henkanPrn

        MondaiLbl.Text = HenkanQuest

        ' The text is converted implicitly to Long and later compared with the button number, so
        ' it must be 1, 2 or 3 for an answer to count.
        noC = seikai(type, mondaiCnt)
    End Sub
    Private Sub Btn1_Click(sender As Object, e As EventArgs) Handles Btn1.Click
        ' Records the choice and scores it, then shows the next question or the result. Example:
        ' with 10 questions, answering question 10 leaves mondaiCnt at 10, so Seiseki runs.
        noA = 1
        Call KotaeAwase()
        If mondaiCnt < mondaiMax Then
            MondaiSakusei()
        Else
            Call Seiseki()
        End If
    End Sub

    Private Sub Btn2_Click(sender As Object, e As EventArgs) Handles Btn2.Click
        ' Same flow as Btn1_Click, for choice 2.
        noA = 2
        Call KotaeAwase()
        If mondaiCnt < mondaiMax Then
            MondaiSakusei()
        Else
            Call Seiseki()
        End If
    End Sub

    Private Sub Btn3_Click(sender As Object, e As EventArgs) Handles Btn3.Click
        ' Same flow as Btn1_Click, for choice 3.
        noA = 3
        Call KotaeAwase()
        If mondaiCnt < mondaiMax Then
            MondaiSakusei()
        Else
            Call Seiseki()
        End If
    End Sub

    Public Sub Seiseki()
        ' Stops the timer first, so no later tick calls Seiseki again.
        SeigenTimer.Enabled = False
        MondaiLbl.Text = ""
        MondaiMaelbl.Text = ""

        If seikaiCnt = mondaiMax Then
            OutBox.AppendText("クリアー！" + vbCrLf + "(あなたは全問正解です。)" + vbCrLf)
        Else
            ' On timeout the question on screen is still unanswered, which explains the +1 and -1.
            ' Example: with 10 questions and time running out on question 4, 7 remain and 3 were
            ' answered.
            If timeCnt <= 0 Then
                OutBox.AppendText("残念！" + vbCrLf + "（残り" & mondaiMax - mondaiCnt + 1 & "問あります。" & mondaiCnt - 1 & "問中" & seikaiCnt & "問正解です。)" + vbCrLf)
            Else
                ' Reached only from an answer button after the last question, so mondaiCnt has
                ' reached mondaiMax.
                OutBox.AppendText("残念！" + vbCrLf + "（" & mondaiCnt & "問中" & seikaiCnt & "問正解です。)" + vbCrLf)
            End If
        End If
        Btn1.Enabled = False
        Btn2.Enabled = False
        Btn3.Enabled = False
        ' Marks the form idle, so the next Start begins a new run instead of stopping one.
        endFlg = 1
        Startbtn.Text = "スタート"
        Call modosucheck()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Makes MondaiMaelbl a child of MondaiLbl at its top-left corner, so it draws over the
        ' question area.
        MondaiLbl.Controls.Add(MondaiMaelbl)
        MondaiMaelbl.Top = 0
        MondaiMaelbl.Left = 0
        endFlg = 1
        noA = 0
    End Sub

    Private Sub Startbtn_Click(sender As Object, e As EventArgs) Handles Startbtn.Click
        If kokugoRB.Checked = False And shakaiRB.Checked = False And sugakuRB.Checked = False And rikaRB.Checked = False And eigoRB.Checked = False Then
            setumeiLbl.Text = "教科を選択してください。"
        ElseIf endFlg = 1 And ichiRB.Enabled = False Then
            setumeiLbl.Text = "まだ，問題ができていません！他の教科を選択してください。"
        Else

            ' Select Case True takes the first checked time button. If none is checked, timeMax
            ' keeps its previous value, which is 0 before any run, and the first tick then ends
            ' the quiz.
            Select Case True

                Case tm1RB.Checked
                    timeMax = 60            '一分
                Case tm2RB.Checked
                    timeMax = 60 * 3        '三分
                Case tm3RB.Checked
                    timeMax = 60 * 5        '五分
                Case tm4RB.Checked
                    timeMax = 60 * 10       '十分

            End Select
            ' This setup runs whether the button starts or stops a run; the endFlg = 0 branch
            ' below undoes it.
            Btn1.Enabled = True
            Btn2.Enabled = True
            Btn3.Enabled = True
            timeCnt = timeMax       '最大時間セット

            SeigenTimer.Interval = 1000
            SeigenTimer.Enabled = True
            TimerLbl.Text = timeCnt     '制限時間表示

            Call damecheck()
            ' Resets the counts before MondaiSakusei, which increments mondaiCnt to 1 for the
            ' first question.
            mondaiCnt = 0
            seikaiCnt = 0
            If endFlg = 0 Then          '途中でスタートを押した場合
                Btn1.Enabled = False : Btn2.Enabled = False : Btn3.Enabled = False
                SeigenTimer.Enabled = False
                MondaiLbl.Text = ""
                MondaiMaelbl.Text = ""
                OutBox.AppendText("途中で中断されました" + vbCrLf)
                Startbtn.Text = "スタート"
                endFlg = 1
                Call modosucheck()
            Else                        '問題作成
                Call MondaiSakusei()
                ' endFlg turns 0 only after the first question is shown, and from then on the same
                ' button stops the run.
                endFlg = 0
                Startbtn.Text = "やめる！"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs before MondaiSakusei advances mondaiCnt, so mondaiCnt still refers to the question just
    ''' answered.
    ''' </summary>
    Public Sub KotaeAwase()
        OutBox.AppendText(mondaiCnt & "：")
        If noC = noA Then
            OutBox.AppendText("(^O^)")
            Beep()
            seikaiCnt += 1
        Else
            OutBox.AppendText("(+_+)")
        End If
        ' Percentage of the whole set, not of the questions answered, rounded half up. Example: 3
        ' correct of 7 gives 42.86 + 0.5, which truncates to 43.
        tensulbl.Text = Int(seikaiCnt / mondaiMax * 100 + 0.5)
        OutBox.AppendText(mondai(type, mondaiCnt) + "→" + sentakushi(type, noA, mondaiCnt) + vbCrLf + vbCrLf)
    End Sub

    ''' <summary>
    ''' Fires every 1000 ms while enabled. Example: with timeMax 60 the label counts from 60 down to
    ''' 0, and the tick after 0 calls Seiseki.
    ''' </summary>
    Private Sub SeigenTimer_Tick(sender As Object, e As EventArgs) Handles SeigenTimer.Tick
        If timeCnt <= 0 Then
            Call Seiseki()
        Else
            timeCnt -= 1
            TimerLbl.Text = timeCnt
        End If
    End Sub

    ''' <summary>
    ''' Loads the subject's workbook exlfilename + ".xlsx". Sheet k is set k: its first row holds the
    ''' set's name ("未" for an unused slot) and description, each further row a question, its three
    ''' choices and the number of the right choice. Set 1 is then the set in force.
    ''' </summary>
    Public Sub excelInput()
        Dim reader As ExcelDataReader.IExcelDataReader
        Dim k As Long

        ' The reader moves through rows with Read and on to the next sheet with NextResult, so the
        ' header Read below must come first on each sheet.
        reader = ExcelDataReader.ExcelReaderFactory.CreateOpenXmlReader(IO.File.OpenRead(exlfilename + ".xlsx"))
        For k = 1 To 10
            reader.Read()
            ' GetValue returns Object, which is converted implicitly to String.
            mondaiName(k) = reader.GetValue(0)
            mondaisetumei(k) = reader.GetValue(1)
            mondaiSaidai(k) = 0
            ' Stops after 50 rows, the arrays' upper bound; NextResult then skips any further rows
            ' on that sheet.
            Do While mondaiSaidai(k) < 50 AndAlso reader.Read()
                mondaiSaidai(k) += 1
                mondai(k, mondaiSaidai(k)) = reader.GetValue(0)
                For j = 1 To 3
                    sentakushi(k, j, mondaiSaidai(k)) = reader.GetValue(j)
                Next j
                seikai(k, mondaiSaidai(k)) = reader.GetValue(4)
            Loop
            reader.NextResult()
        Next k
        reader.Close()

        ' Setting ichiRB.Checked raises its handler only if it was not already checked, so the
        ' subject handlers also set mondaiMax and the description from set 1 themselves.
        Call modosucheck()
        ichiRB.Checked = True
    End Sub

    Private Sub kokugoRB_CheckedChanged(sender As Object, e As EventArgs) Handles kokugoRB.CheckedChanged
        ' The path is built from the current directory, with ".xlsx" added by excelInput.
        exlfilename = CurDir() + "\data\国語"
        Call excelInput()
        setumeiLbl.Text = mondaisetumei(1)
        mondaiMax = mondaiSaidai(1)
        mondaisaidailbl.Text = mondaiMax
    End Sub

    Private Sub shakaiRB_CheckedChanged(sender As Object, e As EventArgs) Handles shakaiRB.CheckedChanged
        exlfilename = CurDir() + "\data\社会"
        Call excelInput()
        setumeiLbl.Text = mondaisetumei(1)
        mondaiMax = mondaiSaidai(1)
        mondaisaidailbl.Text = mondaiMax
    End Sub

    Private Sub sugakuRB_CheckedChanged(sender As Object, e As EventArgs) Handles sugakuRB.CheckedChanged
        exlfilename = CurDir() + "\data\数学"
        Call excelInput()
        setumeiLbl.Text = mondaisetumei(1)
        mondaiMax = mondaiSaidai(1)
        mondaisaidailbl.Text = mondaiMax
    End Sub

    Private Sub rikaRB_CheckedChanged(sender As Object, e As EventArgs) Handles rikaRB.CheckedChanged
        exlfilename = CurDir() + "\data\理科"
        Call excelInput()
        setumeiLbl.Text = mondaisetumei(1)
        mondaiMax = mondaiSaidai(1)
        mondaisaidailbl.Text = mondaiMax
    End Sub

    Private Sub eigoRB_CheckedChanged(sender As Object, e As EventArgs) Handles eigoRB.CheckedChanged
        exlfilename = CurDir() + "\data\英語"
        Call excelInput()
        setumeiLbl.Text = mondaisetumei(1)
        mondaiMax = mondaiSaidai(1)
        mondaisaidailbl.Text = mondaiMax
    End Sub

    Private Sub ichiRB_CheckedChanged(sender As Object, e As EventArgs) Handles ichiRB.CheckedChanged
        ' Selects a set from the arrays that are already loaded, without reading the workbook
        ' again.
        type = 1
        mondaiMax = mondaiSaidai(type)
        mondaisaidailbl.Text = mondaiMax
        setumeiLbl.Text = mondaisetumei(type)
    End Sub

    Private Sub niRB_CheckedChanged(sender As Object, e As EventArgs) Handles niRB.CheckedChanged
        type = 2
        mondaiMax = mondaiSaidai(type)
        mondaisaidailbl.Text = mondaiMax
        setumeiLbl.Text = mondaisetumei(type)
    End Sub

    Private Sub sanRB_CheckedChanged(sender As Object, e As EventArgs) Handles sanRB.CheckedChanged
        type = 3
        mondaiMax = mondaiSaidai(type)
        mondaisaidailbl.Text = mondaiMax
        setumeiLbl.Text = mondaisetumei(type)
    End Sub

    Private Sub yonRB_CheckedChanged(sender As Object, e As EventArgs) Handles yonRB.CheckedChanged
        type = 4
        mondaiMax = mondaiSaidai(type)
        mondaisaidailbl.Text = mondaiMax
        setumeiLbl.Text = mondaisetumei(type)
    End Sub

    Private Sub goRB_CheckedChanged(sender As Object, e As EventArgs) Handles goRB.CheckedChanged
        type = 5
        mondaiMax = mondaiSaidai(type)
        mondaisaidailbl.Text = mondaiMax
        setumeiLbl.Text = mondaisetumei(type)
    End Sub

    Private Sub rokuRB_CheckedChanged(sender As Object, e As EventArgs) Handles rokuRB.CheckedChanged
        type = 6
        mondaiMax = mondaiSaidai(type)
        mondaisaidailbl.Text = mondaiMax
        setumeiLbl.Text = mondaisetumei(type)
    End Sub

    Private Sub nanaRB_CheckedChanged(sender As Object, e As EventArgs) Handles nanaRB.CheckedChanged
        type = 7
        mondaiMax = mondaiSaidai(type)
        mondaisaidailbl.Text = mondaiMax
        setumeiLbl.Text = mondaisetumei(type)
    End Sub

    Private Sub hachiRB_CheckedChanged(sender As Object, e As EventArgs) Handles hachiRB.CheckedChanged
        type = 8
        mondaiMax = mondaiSaidai(type)
        mondaisaidailbl.Text = mondaiMax
        setumeiLbl.Text = mondaisetumei(type)
    End Sub

    Private Sub kuRB_CheckedChanged(sender As Object, e As EventArgs) Handles kuRB.CheckedChanged
        type = 9
        mondaiMax = mondaiSaidai(type)
        mondaisaidailbl.Text = mondaiMax
        setumeiLbl.Text = mondaisetumei(type)
    End Sub

    Private Sub juuRB_CheckedChanged(sender As Object, e As EventArgs) Handles juuRB.CheckedChanged
        type = 10
        mondaiMax = mondaiSaidai(type)
        mondaisaidailbl.Text = mondaiMax
        setumeiLbl.Text = mondaisetumei(type)
    End Sub

    Private Sub endBtn_Click(sender As Object, e As EventArgs) Handles endBtn.Click
        End
    End Sub
End Class
