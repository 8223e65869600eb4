''' <summary>
''' Same dialog pattern: OK or Cancel stores the matching DialogResult and closes the form, while
''' Button1 only shows a description message and leaves the form open.
''' </summary>
Public Class BurnisherImg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Setting Cancel explicitly keeps this button's result distinct from OK for the caller.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The message box is modal, and this handler never changes DialogResult.
        MsgBox("Burnisher (AKA Football): To smooth amalgam after condensing.  To burnish other resotrative material and temporary filing material.")
    End Sub
End Class
