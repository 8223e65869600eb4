''' <summary>
''' Dialog for one instrument: OK and Cancel close it and report the choice through DialogResult,
''' while a third button shows the instrument's use in a message box.
''' </summary>
Public Class GlickImg
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Set before closing so the caller of ShowDialog reads OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Glick: To condense gutta-percha into endodontically prepared teeth using plugger end.  To carry and place material into tooth using paddle end.")
    End Sub
End Class
