''' <summary>
''' Dialog whose Button1 handler shows a MsgBox describing what cotton pliers are for, while OK and
''' Cancel each record their DialogResult and then close the form, giving a ShowDialog caller the
''' chosen outcome.
''' </summary>
Public Class CottonPliersImg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Cotton Pliers: To graps or transfer cotton rolls/pellets and other small items into and out of the oral cavity.")

    End Sub
End Class
