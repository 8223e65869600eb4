''' <summary>
''' Dialog form whose OK and Cancel buttons each set DialogResult and then close it, so a modal
''' caller can read which was pressed; Button1 shows a fixed description of the item.
''' </summary>
Public Class BondingImg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' DialogResult is assigned before Close so the closing form carries the OK result back to
        ' its caller.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Bonding Agent with well and applicator: To create a bond that adheres to the tooth enamel.")
    End Sub
End Class
