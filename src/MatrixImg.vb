''' <summary>
''' Dialog that closes with an OK or Cancel result for its caller and shows a description of the
''' Tofflemire matrix on request.
''' </summary>
Public Class MatrixImg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Setting DialogResult before Close lets code that opened this with ShowDialog read OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' The caller sees Cancel here, the same as when the window is closed without OK.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Modal message box; the dialog remains open afterwards.
        MsgBox("Tofflemire Matrix: To confine the restorative material in the cavity preparation and to establish proper contours in restorations replacing missing walls of the tooth.")
    End Sub
End Class
