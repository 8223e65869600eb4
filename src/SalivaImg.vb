''' <summary>
''' Dialog form that hands an OK or Cancel result back to its caller when closed, and shows a
''' one-line description of the saliva ejector on demand.
''' </summary>
Public Class SalivaImg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' The result is set before closing so that, if shown modally, ShowDialog returns Cancel.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Saliva Ejector: To evacuate smaller volumes of fluid from oral cavity.")
    End Sub
End Class
