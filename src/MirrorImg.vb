''' <summary>
''' Dialog form for the mirror flashcard: OK and Cancel each set DialogResult so a ShowDialog caller
''' can read the choice, then close the form, and Button1 shows a message box describing the dental
''' mirror's uses.
''' </summary>
Public Class MirrorImg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Mirror: To enable dentists to see surfaces of tissue and teeth, which cannot otherwise be seen with direct vision.  It can also be used to retract lips, cheeks, and tongue.")
    End Sub
End Class
