''' <summary>
''' Dialog form returning OK or Cancel to its caller, with Button1 showing a message that the ruler
''' measures root depth.
''' </summary>
Public Class EndoRulerImg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel closes the form too, so the caller tells it apart from OK only by DialogResult.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Endo Ruler (AKA Millimeter Ruler): To measure the depth of the root.", MsgBoxStyle.OkOnly, Nothing)
    End Sub
End Class
