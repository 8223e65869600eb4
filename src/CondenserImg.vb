''' <summary>
''' Dialog whose OK and Cancel handlers set DialogResult before closing, so a caller using
''' ShowDialog can tell which button dismissed it; Button1 instead leaves it open and shows a MsgBox
''' on the condensers' use.
''' </summary>
Public Class CondenserImg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Small and Large Condensers: To pack and condense amalgam into a cavity preparation.")

    End Sub
End Class
