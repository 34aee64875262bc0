' Runs a timed reading quiz: a randomly chosen kanji is shown in lbK, and btnAnswer compares the
' typed text with the reading stored in KanaTbl at the same index. InitProcess starts a round by
' clearing the used-question marks, counters and timer, and GetPair fills the shared Kanji value
' for each chosen index. A round ends in one of three ways: the tick count Tcnt passes
' MaxOrderCnt, CorrectCnt passes MaxOrderCnt, or there are three misses in a row. Each ending
' plays a sound, moves a picture around for several seconds and switches btnAnswer to the restart
' caption, which the next click checks.
Option Explicit On
Option Strict On

Public Class frmTest

    'きゃんせる
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    'さいしょに
    Private Sub frmTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitProcess()

    End Sub

    '初期化
    Private Sub InitProcess()
        ' Stopping the timer first keeps a pending tick from ending the new round while its state
        ' is being reset.
        Tm.Stop()
        Application.DoEvents()

        lbE.Visible = False
        txtAnswer.Text = ""
        btnAnswer.Text = "解答"

        'お手つきクリア
        Otetsuki = 0

        'すでに出題済み？の印クリア；まだ問題一問目
        ReDim OrderTbl(MaxOrder)

        For I As Integer = 1 To MaxOrder
            OrderTbl(I) = False
        Next
        CorrectCnt = 0

        Tno = oRand.Next(0, MaxOrder + 1)
        If Tno > MaxOrder Then
            Tno = MaxOrder
        End If
        ' Marking the first index as used keeps the redraw loop in btnAnswer_Click from asking it
        ' again this round.
        OrderTbl(Tno) = True
        Call GetPair(Tno)

        lbK.Text = Kanji


        '問題表示タイム
        Tcnt = 0
        ' Tcnt is reset only here, so the time limit covers the whole round rather than each
        ' question.
        Tm.Start()
        Tm.Enabled = True

    End Sub

    '時間切れ？
    Private Sub Tm_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tm.Tick
        ' Saved so the miss label can be put back the way it was after the animation hides it.
        Dim LbEWasVisible As Boolean = lbE.Visible
        Tcnt += 1
        If Tcnt > MaxOrderCnt Then
            ' The timer is disabled before the animation because DoEvents in the loop would
            ' otherwise let more ticks re-enter this handler.
            Tm.Enabled = False
            btnAnswer.Text = "もう一回"

            Dim I As Integer
            Dim PS As New System.Media.SoundPlayer(My.Resources.failed)
            PS.Play()
            lbE.Visible = False
            lbK.Visible = False
            txtAnswer.Visible = False
            btnAnswer.Visible = False
            btnCancel.Visible = False
            BackColor = Color.Black
            ' Lets the hidden controls and black background paint before the blocking loop begins.
            Application.DoEvents()
            Pic2.Visible = True
            Pic2.Top = 0
            ' For example, a form 800 wide, a picture 200 wide and a draw of 50 give Left = 600 *
            ' 50 / 100 = 300.
            For I = 1 To 20
                ' Left lands at 0 to 99 percent of the spare width.
                Pic2.Left = CInt((Me.Width - Pic2.Width) * oRand.Next(0, 100) / 100)
                ' Each Sleep blocks the UI thread and the DoEvents after it repaints, so 20 steps
                ' of 500 ms keep the picture moving for about ten seconds.
                System.Threading.Thread.Sleep(500)
                Application.DoEvents()
            Next
            lbE.Visible = LbEWasVisible
            lbK.Visible = True
            txtAnswer.Visible = True
            btnAnswer.Visible = True
            btnCancel.Visible = True
            BackColor = Color.Lime
            Pic2.Visible = False

            MsgBox("時間切れです。", MsgBoxStyle.OkOnly, "漢検2級読み")
            ' The player is disposed only after the blocking MsgBox closes, so it outlives the
            ' dialog.
            PS.Dispose()

        End If
    End Sub

    '解答ESなど
    Private Sub btnAnswer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnswer.Click
        lbE.Visible = False

        ' The button caption doubles as the round-over flag: the timeout, pass and fail paths all
        ' set this text, so changing it in only one place breaks the restart check.
        If btnAnswer.Text = "もう一回" Then
            InitProcess()
        ElseIf txtAnswer.Text = KanaTbl(Tno) Then
            txtAnswer.Text = ""
            'お手つきクリア
            Otetsuki = 0
            CorrectCnt += 1
            ' Passing needs one more correct answer than MaxOrderCnt; if it were 10, the eleventh
            ' correct answer would end the round.
            If CorrectCnt > MaxOrderCnt Then
                '合格です
                Tm.Enabled = False
                btnAnswer.Text = "もう一回"

                Dim I As Integer
                Dim PS As New System.Media.SoundPlayer(My.Resources.complete)
                PS.Play()
                lbK.Visible = False
                txtAnswer.Visible = False
                btnAnswer.Visible = False
                btnCancel.Visible = False
                BackColor = Color.White
                Application.DoEvents()
                Pic1.Visible = True
                Pic1.Top = 23
                For I = 1 To 10
                    Pic1.Left = CInt((Me.Width - Pic1.Width) * oRand.Next(0, 100) / 100)
                    System.Threading.Thread.Sleep(500)
                    Application.DoEvents()
                Next
                lbK.Visible = True
                txtAnswer.Visible = True
                btnAnswer.Visible = True
                btnCancel.Visible = True
                BackColor = Color.Lime
                Pic1.Visible = False

                MsgBox("合格です。漢検3級、2級制覇おめでとうございます。" & vbCrLf & _
                        "漢字はランダムに表示されますので" & vbCrLf & _
                        "別のパターンにも挑戦してください。" & vbCrLf & _
                        "また、新しいゲームも順次取り揃える予定です。" & vbCrLf & _
                        "乞うご期待！！。", MsgBoxStyle.OkOnly, "漢検2級読み")
                PS.Dispose()
            Else
                Dim PS As New System.Media.SoundPlayer(My.Resources.correct)
                PS.Play()

                While True
                    ' Redraws until it hits an index that is not marked in OrderTbl, so no kanji
                    ' repeats within a round.
                    Tno = oRand.Next(0, MaxOrder + 1)
                    If OrderTbl(Tno) = False Then
                        Exit While
                    End If
                End While
                If Tno > MaxOrder Then
                    Tno = MaxOrder
                End If
                OrderTbl(Tno) = True

                Call GetPair(Tno)

                lbK.Text = Kanji
                ' Focus returns to the answer box so the next reading can be typed straight away.
                txtAnswer.Focus()

                PS.Dispose()
            End If

        Else
            ' Otetsuki is cleared on every correct answer and in InitProcess, so it counts
            ' consecutive misses, and the third miss in a row fails the round.
            Otetsuki += 1
            If Otetsuki >= 3 Then
                '失格です
                lbE.Visible = True
                Tm.Enabled = False
                btnAnswer.Text = "もう一回"

                Dim I As Integer
                Dim PS As New System.Media.SoundPlayer(My.Resources.failed)
                PS.Play()
                lbE.Visible = False
                lbK.Visible = False
                txtAnswer.Visible = False
                btnAnswer.Visible = False
                btnCancel.Visible = False
                BackColor = Color.Black
                Application.DoEvents()
                Pic2.Visible = True
                Pic2.Top = 0
                For I = 1 To 20
                    Pic2.Left = CInt((Me.Width - Pic2.Width) * oRand.Next(0, 100) / 100)
                    System.Threading.Thread.Sleep(500)
                    Application.DoEvents()
                Next
                lbE.Visible = True
                lbK.Visible = True
                txtAnswer.Visible = True
                btnAnswer.Visible = True
                btnCancel.Visible = True
                BackColor = Color.Lime
                Pic2.Visible = False

                MsgBox("お手つき3回で失格です。", MsgBoxStyle.OkOnly, "漢検2級読み")
                PS.Dispose()
            Else
                ' With fewer than three misses, ErrMsg shows the miss label and a message, and
                ' then the box is cleared for another try.
                ErrMsg()
                txtAnswer.Text = ""
                txtAnswer.Focus()
            End If

        End If


    End Sub

    'マチガイよ
    Private Sub ErrMsg()
        ' lbE stays visible until the next answer click hides it.
        lbE.Visible = True
        Dim PS As New System.Media.SoundPlayer(My.Resources._ERROR)
        PS.Play()
        MsgBox("違います。", MsgBoxStyle.OkOnly, "漢検2級読み")
        PS.Dispose()


    End Sub

End Class
