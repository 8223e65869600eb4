''' <summary>
''' Runs a dialog for the amalgam carrier. OK and Cancel each store their DialogResult before
''' closing the form, so a caller that opened it with ShowDialog can learn which choice ended it.
''' Button1 pops up a message box describing what the instrument is used for.
''' </summary>
Public Class AmalgamCarrierImg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Amalgam Carrier: To carry and dispense silver amalgam into place in the prepared cavities.")
    End Sub
End Class
