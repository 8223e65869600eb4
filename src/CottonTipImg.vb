''' <summary>
''' Dialog that closes on OK or Cancel after setting the matching DialogResult for a ShowDialog
''' caller to read; Button1 only shows a MsgBox describing the cotton tip's use and keeps the form
''' open.
''' </summary>
Public Class CottonTipImg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Cotton Tip: To apply Topical anesthetics.")

    End Sub
End Class
