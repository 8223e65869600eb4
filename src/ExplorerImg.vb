''' <summary>
''' A dialog that hands OK or Cancel back to whoever opened it, then closes; its Button1 shows a
''' one-line definition of the explorer.
''' </summary>
Public Class ExplorerImg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Set before Close so ShowDialog returns this value to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only informs; it sets no DialogResult and leaves the dialog open.
        MsgBox("Explorer: To examine teeth based on the sense of touch and on mechanical penetration of defects in tooth surfaces.")
    End Sub
End Class
