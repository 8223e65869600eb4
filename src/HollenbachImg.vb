''' <summary>
''' Instrument dialog with a picture: OK and Cancel close it and leave their result in DialogResult
''' for the code that opened it, and Button1 shows a message box describing the instrument's use.
''' </summary>
Public Class HollenbachImg
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' MsgBox blocks until it is dismissed, and the dialog stays open afterwards.
        MsgBox("Hollenbach: To contour and carve occlusal and interproximal anatomy in amalgam restoration.")
    End Sub
End Class
