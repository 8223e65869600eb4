''' <summary>
''' Dialog that closes with an OK or Cancel result for its caller and shows a description of the
''' interproximal carver on request.
''' </summary>
Public Class IPCImg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Setting DialogResult before Close lets code that opened this with ShowDialog read OK as
        ' the outcome.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The message box is modal, so the dialog stays open until it is dismissed.
        MsgBox("IPC (interproximal Carver): To trim interproximal amalgam restoration, recreating contour of proximal wall.")
    End Sub
End Class
