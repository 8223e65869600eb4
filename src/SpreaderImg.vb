''' <summary>
''' Dialog form whose OK and Cancel buttons store the choice in DialogResult before closing, so the
''' code that showed it can read which was pressed.
''' </summary>
Public Class SpreaderImg
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Button1 only shows this text; it leaves DialogResult unset and keeps the dialog open.
        MsgBox("Spreader: To use for final filling of canal.")

    End Sub

End Class
