''' <summary>
''' Dialog form returning OK or Cancel through DialogResult, with Button1 popping up a single-button
''' message describing the explorer's use in locating small canal orifices.
''' </summary>
Public Class EndoExplorerImg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only an OK button is offered, so the message box's return value is ignored.
        MsgBox("Endo Explorer: To locate opening of small canal orifices for endodontic procedure.", MsgBoxStyle.OkOnly, Nothing)
    End Sub
End Class
