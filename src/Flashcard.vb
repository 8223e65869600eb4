''' <summary>
''' A dialog that calls setmyFlashcard when it loads, then on each Button1 click shows a randomly
''' chosen entry of myFlashcard as a modal dialog; OK and Cancel close it with that result.
''' </summary>
Public Class Flashcard

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Flashcard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs on Load, so it happens before any Button1 click can read myFlashcard(x).
        setmyFlashcard()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim x As Integer
        Dim num As New Random
        ' Next excludes 34, so x runs 0 to 33, over the whole deck.
        x = num.Next(0, 34)
        ' ShowDialog blocks here until the chosen card is closed.
        myFlashcard(x).ShowDialog()
    End Sub
End Class
