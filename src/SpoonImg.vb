''' <summary>
''' Dialog form: OK and Cancel each set DialogResult before closing, so the caller can tell which
''' was chosen, while Button1 shows a message box describing the spoon excavator.
''' </summary>
Public Class SpoonImg
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The message box is modal, so input to this dialog waits until it is dismissed.
        MsgBox("Spoon Excavator: To remove carious dentin.")

    End Sub
End Class
