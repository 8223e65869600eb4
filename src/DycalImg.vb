''' <summary>
''' Dialog form that reports OK or Cancel to whoever opened it and, on Button1, shows an information
''' message about the base material.
''' </summary>
Public Class DycalImg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Setting DialogResult before closing lets a ShowDialog caller read which button ended the
        ' dialog.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Dycal: To place the Dycal base material in cavity preparation.", MsgBoxStyle.OkOnly, Nothing)
    End Sub
End Class
