''' <summary>
''' A dialog whose OK and Cancel buttons set the matching DialogResult and close it, while Button1
''' shows a message box describing what the small and large cleoid discoid carve.
''' </summary>
Public Class CleoidImg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' DialogResult is set before Close so that ShowDialog returns OK to the caller.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Small and Large Cleoid Discoid: To carve amalgam in a cavity preparation.")
    End Sub
End Class
