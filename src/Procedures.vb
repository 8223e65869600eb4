''' <summary>
''' A dialog whose OK and Cancel buttons set the matching DialogResult and then close it, so the
''' caller can read which one was chosen. Three other buttons each open the Syringe,
''' AmalgamProcedure or CompositeProcedure dialog modally, and this dialog waits until that one
''' closes.
''' </summary>
Public Class Procedures

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Syringe.ShowDialog()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        AmalgamProcedure.ShowDialog()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        CompositeProcedure.ShowDialog()

    End Sub
End Class
