''' <summary>
''' The till's setup dialog: quick pay buttons, the cash-out question and the lay-by button.
''' Its drawer, pole display and docket printing members are in setupform.Devices.vb.
''' </summary>
Partial Public Class setupform

    ''' <summary>
    ''' Ticks the boxes from posCompSetup0; any positive value counts as on.
    ''' </summary>
    Public Sub loadsetups()
        qcashCk.Checked = Val(posCompSetup0.QCashCk0) > 0
        cashoutCk.Checked = Val(posCompSetup0.CashOutCk0) > 0
        laybyCk.Checked = Val(posCompSetup0.hidelayby0) > 0
    End Sub

    Private Sub setupform_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Each opening starts from the saved settings, so a cancelled change does not linger.
        If Me.Visible Then loadsetups()
    End Sub

    Private Sub okBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okBut.Click
        posCompSetup0.QCashCk0 = IIf(qcashCk.Checked, "1", "0")
        posCompSetup0.CashOutCk0 = IIf(cashoutCk.Checked, "1", "0")
        posCompSetup0.hidelayby0 = IIf(laybyCk.Checked, "1", "0")
        saveone("posSetup" & computer & ".fil", 0, 1, 17, posCompSetupln)

        ' As loadsetings: hiding lay-by moves the exit button into the lay-by button's place.
        If Val(posCompSetup0.hidelayby0) > 0 Then
            utilform.layByBut.Visible = False
            utilform.exitPay.Location = utilform.layByBut.Location
        Else
            utilform.layByBut.Visible = True
            utilform.exitPay.Top = 148
            utilform.exitPay.Left = 450
        End If

        ' The quick pay buttons show only when they are on and the sale has a total (AddTotals).
        If Val(posCompSetup0.QCashCk0) > 0 Then
            pointForm.PayCashBut.Visible = False
            pointForm.payEftBut.Visible = False
        ElseIf Val(PosTop0.total0) <> 0 Then
            pointForm.PayCashBut.Visible = True
            pointForm.payEftBut.Visible = True
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

End Class
