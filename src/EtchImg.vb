''' <summary>
''' A dialog that hands OK or Cancel back to whoever opened it, then closes; its Button1 shows a
''' one-line definition of etching.
''' </summary>
Public Class EtchImg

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
        ' MsgBox blocks until dismissed, but the dialog itself stays open.
        MsgBox("Etch: To prepare the tooth surface by roughing the surface with an acid.")
    End Sub
End Class
