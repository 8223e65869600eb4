''' <summary>
''' A modal window with OK and Cancel buttons, each of which records its choice in DialogResult and
''' then closes the window, plus a button that shows a one-line description.
''' </summary>
Public Class GauzeImg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The caller of ShowDialog reads this value to learn which button closed the window.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("2x2 Gauze: To clean and absorb blood or saliva.", MsgBoxStyle.OkOnly, Nothing)
    End Sub
End Class
