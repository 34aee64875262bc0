''' <summary>
''' Tests the password dialog: the accepted entry sets PwdIn and hides the dialog, while a wrong
''' entry leaves PwdIn false, keeps the dialog visible and raises exactly one message box, which
''' CloseOthers closes and reports. Each test resets PwdIn first because it is module state.
''' </summary>
Public Class frmPwdTests

    <Fact>
    Sub TheCheckedPasswordOpensTheProgram()
        PwdIn = False
        Using form As New frmPwd
            form.Show()
            form.txtPwd.Text = "Cocoa"
            form.Button1.PerformClick()
            Assert.True(PwdIn)
            Assert.False(form.Visible)
        End Using
    End Sub

    <Fact>
    Sub AnyOtherEntryShowsTheMessageAndTheDialogStays()
        PwdIn = False
        Using form As New frmPwd
            Dim closed = CloseOthers(form)
            form.Show()
            form.txtPwd.Text = "cocoa"
            form.Button1.PerformClick()
            Assert.False(PwdIn)
            Assert.True(form.Visible)
            Assert.StartsWith("パスワードが違います。", Assert.Single(closed))
        End Using
    End Sub
End Class
