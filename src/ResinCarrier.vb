''' <summary>
''' A dialog whose OK and Cancel buttons set the matching DialogResult before closing it. Button1
''' leaves the dialog open and shows a fixed message box describing the resin composite carrier.
''' </summary>
Public Class ResinCarrier

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Resin Composite Carrier: To carry the resin composite.")

    End Sub
End Class
