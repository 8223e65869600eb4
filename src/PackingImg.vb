''' <summary>
''' Dialog form in which OK and Cancel store the user's choice in DialogResult for whatever code
''' showed the form, then close it, while Button1 pops up a fixed description without closing
''' anything.
''' </summary>
Public Class PackingImg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Packing Instrument: To pack gingical cord into pocket between a tooth and the adjacent gingiva to prevent excessive bleeding.")
    End Sub
End Class
