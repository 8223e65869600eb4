''' <summary>
''' Dialog form that returns OK or Cancel to its caller and, through Button1, pops up a message
''' describing what the spatula is used for.
''' </summary>
Public Class SpatulaImg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Set before Close so that, if shown with ShowDialog, the call returns OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Spatula: To mix and handle materials, such as cement, wax, etc.")
    End Sub
End Class
