''' <summary>
''' Runs a dialog about the air/water tips. OK and Cancel each set DialogResult before closing, so a
''' caller using ShowDialog can tell which button ended it. Button1 shows a one-line description.
''' </summary>
Public Class AirWaterImg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Air/Water Tips: To rinse and dry specific teeth or entire oral cavity.")
    End Sub
End Class
