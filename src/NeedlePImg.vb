''' <summary>
''' Dialog form whose OK and Cancel buttons record the choice in DialogResult and then close it,
''' while Button1 only shows a fixed description in a message box and leaves the form open.
''' </summary>
Public Class NeedlePImg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Needle Protector: To protect the dentist/dental assistance from accidentally prickling the needle.")
    End Sub
End Class
