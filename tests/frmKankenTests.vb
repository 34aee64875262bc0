''' <summary>
''' Checks that the menu's two buttons open the rehearsal and test windows in that order, as
''' CloseOthers records them.
''' </summary>
Public Class frmKankenTests

    <Fact>
    Sub TheMenuOpensTheRehearsalAndTheTest()
        StartAsMain()
        Using form As New frmKanken
            Dim closed = CloseOthers(form)
            form.Show()
            form.btnR.PerformClick()
            form.btnT.PerformClick()
            Assert.Equal({"frmRehearsal", "frmTest"}, closed)
        End Using
    End Sub
End Class
