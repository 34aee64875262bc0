' Shows the quiz's kanji and kana pairs one at a time in LB, stepping on a timer. Load builds an
' interleaved order to visit them in, and each tick or resume moves one step through it, wrapping
' after MaxOrder.
Option Strict Off
Option Explicit On
Public Class frmRehearsal
    Inherits System.Windows.Forms.Form
    Dim Disp As Boolean

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        tmDisp.Enabled = False
        Me.Close()
    End Sub

    Private Sub frmRehearsal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ct1, ct2, ct3 As Integer
        ct3 = 0

        ' Fills the 50×10 table column by column, so OrderNo2(r, c) = (c−1)×50 + r−1, covering 0
        ' to 499.
        For ct2 = 1 To 10
            For ct1 = 1 To 50
                OrderNo2(ct1, ct2) = ct3
                ct3 = ct3 + 1
            Next
        Next

        ct3 = 0

        ' Reading row by row interleaves the numbers, keeping only those up to MaxOrder. With
        ' MaxOrder 99 this gives 0, 50, 1, 51, 2, 52 and so on, which is MaxOrder + 1 entries.
        For ct1 = 1 To 50
            For ct2 = 1 To 10
                If OrderNo2(ct1, ct2) <= MaxOrder Then
                    OrderNo1(ct3) = OrderNo2(ct1, ct2)
                    ct3 = ct3 + 1
                End If
            Next
        Next

        Order = 0
        Call kanken2Read.GetPair(OrderNo1(Order))
        LB.Text = Kanji & " : " & Kana

        Disp = True : tmDisp.Enabled = True
    End Sub

    Private Sub btnSuspend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSuspend.Click
        If Disp = True Then
            Disp = False : btnSuspend.Text = "再開" : tmDisp.Enabled = False
        Else
            Disp = True : btnSuspend.Text = "中断"
            ' Resuming moves straight to the next pair rather than showing the current one again.
            Order = Order + 1
            If Order > MaxOrder Then
                Order = 0
            End If
            Call kanken2Read.GetPair(OrderNo1(Order))
            LB.Text = Kanji & " : " & Kana
            tmDisp.Enabled = True
        End If
    End Sub

    Private Sub tmDisp_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmDisp.Tick
        Order = Order + 1
        If Order > MaxOrder Then
            Order = 0
        End If
        Call kanken2Read.GetPair(OrderNo1(Order))
        LB.Text = Kanji & " : " & Kana
    End Sub
End Class
