''' <summary>
''' Tests the rehearsal window, which shows kanji and kana pairs on a timer, with Pair building the
''' expected label text for a table index. The first pair is index 0 and the next tick shows index
''' 50. Forcing Order to MaxOrder makes the following tick wrap back to index 0. Suspending disables
''' tmDisp and relabels the button, resuming re-enables it and shows index 50 at once, and cancel
''' hides the form.
''' </summary>
Public Class frmRehearsalTests

    Private Shared Function Pair(index As Integer) As String
        Return KanjiTbl(index) & " : " & KanaTbl(index)
    End Function

    <Fact>
    Sub ThePairsAdvanceInTheLoadOrderWrapSuspendAndResume()
        StartAsMain()
        Using form As New frmRehearsal
            form.Show()
            Assert.Equal(Pair(0), form.LB.Text)
            RunUntil(Function() form.LB.Text <> Pair(0))
            Assert.Equal(Pair(50), form.LB.Text)

            ' The last pair wraps to the first.
            Order = MaxOrder
            RunUntil(Function() form.LB.Text <> Pair(50))
            Assert.Equal(Pair(0), form.LB.Text)

            form.btnSuspend.PerformClick()
            Assert.Equal("再開", form.btnSuspend.Text)
            Assert.False(form.tmDisp.Enabled)

            form.btnSuspend.PerformClick()
            Assert.Equal("中断", form.btnSuspend.Text)
            Assert.Equal(Pair(50), form.LB.Text)
            Assert.True(form.tmDisp.Enabled)

            form.btnCancel.PerformClick()
            Assert.False(form.Visible)
        End Using
    End Sub
End Class
