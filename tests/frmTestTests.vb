''' <summary>
''' Tests the quiz window, which shows KanjiTbl(Tno) and takes a typed reading through Answer. A
''' right reading raises CorrectCnt, clears the box and moves Tno to a kanji not yet marked in
''' OrderTbl, so one answer leaves two marked. Each miss shows lbE and a message, and a right answer
''' resets the miss count. In the second test the five misses give five messages: the fifth is the
''' third miss in a row, so it shows the failure message instead of the usual one and relabels the
''' button. Clicking that button resets Otetsuki and CorrectCnt and leaves one asked kanji.
''' MaxOrderCnt right answers on distinct kanji keep the run open, and one more passes it. The timer
''' advances Tcnt: from MaxOrderCnt - 1 on a 50 ms interval, time runs out once it reaches
''' MaxOrderCnt + 1.
''' </summary>
Public Class frmTestTests

    Private Shared Sub Answer(form As frmTest, reading As String)
        form.txtAnswer.Text = reading
        form.btnAnswer.PerformClick()
    End Sub

    <Fact>
    Sub ARightReadingShowsAKanjiNotAskedYet()
        StartAsMain()
        Using form As New frmTest
            form.Show()
            Dim first = Tno
            Assert.Equal(KanjiTbl(first), form.lbK.Text)
            Answer(form, KanaTbl(first))
            Assert.Equal(1, CorrectCnt)
            Assert.Equal("", form.txtAnswer.Text)
            Assert.NotEqual(first, Tno)
            Assert.Equal(KanjiTbl(Tno), form.lbK.Text)
            Assert.Equal(2, OrderTbl.Count(Function(asked) asked))
        End Using
    End Sub

    <Fact>
    Sub ThreeMissesOnOneQuestionFailTheRunAndもう一回StartsANewOne()
        StartAsMain()
        Using form As New frmTest
            Dim closed = CloseOthers(form)
            form.Show()
            Answer(form, "x")
            Assert.True(form.lbE.Visible)
            Assert.Equal({"違います。"}, closed)
            Answer(form, "x")
            ' A right answer clears the misses.
            Answer(form, KanaTbl(Tno))
            Answer(form, "x")
            Answer(form, "x")
            Assert.Equal("解答", form.btnAnswer.Text)
            Answer(form, "x")
            Assert.Equal("もう一回", form.btnAnswer.Text)
            Assert.Equal("お手つき3回で失格です。", closed.Last())
            Assert.Equal(5, closed.Count)

            form.btnAnswer.PerformClick()
            Assert.Equal("解答", form.btnAnswer.Text)
            Assert.Equal(0, Otetsuki)
            Assert.Equal(0, CorrectCnt)
            Assert.Equal(1, OrderTbl.Count(Function(asked) asked))
        End Using
    End Sub

    <Fact>
    Sub FiftyRightAnswersPassTheRun()
        StartAsMain()
        Using form As New frmTest
            Dim closed = CloseOthers(form)
            form.Show()
            Dim asked As New HashSet(Of Integer) From {Tno}
            For i = 1 To MaxOrderCnt
                Answer(form, KanaTbl(Tno))
                Assert.True(asked.Add(Tno))
            Next
            Assert.Equal("解答", form.btnAnswer.Text)
            Answer(form, KanaTbl(Tno))
            Assert.Equal("もう一回", form.btnAnswer.Text)
            Assert.StartsWith("合格です。", Assert.Single(closed))
        End Using
    End Sub

    <Fact>
    Sub TheRunFailsOnTheFiftiethTick()
        StartAsMain()
        Using form As New frmTest
            Dim closed = CloseOthers(form)
            form.Show()
            Tcnt = MaxOrderCnt - 1
            form.Tm.Interval = 50
            RunUntil(Function() closed.Count > 0)
            Assert.Equal(MaxOrderCnt + 1, Tcnt)
            Assert.Equal({"時間切れです。"}, closed)
            Assert.Equal("もう一回", form.btnAnswer.Text)
        End Using
    End Sub

    <Fact>
    Sub やめるClosesTheTest()
        StartAsMain()
        Using form As New frmTest
            form.Show()
            form.btnCancel.PerformClick()
            Assert.False(form.Visible)
        End Using
    End Sub
End Class
