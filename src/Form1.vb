''' <summary>
''' Acts as the main menu: each button opens another window, and Button1 exits the program. Most
''' windows open through ShowDialog, which blocks this menu until the child window closes, so only
''' one of them is in use at a time. The About box opens with Show instead, so the menu stays usable
''' while it is open. ImgShow is public and set to True when the form loads.
''' </summary>
Public Class Form1
    Public ImgShow As Boolean

    Private Sub About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles About.Click
        ' Show is modeless, unlike the ShowDialog calls below, so focus can return to the menu
        ' while the About box stays open.
        AboutBox1.Show()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        InstrumentsImg.ShowDialog()
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        End
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Control returns here only after the Trays window closes.
        Trays.ShowDialog()

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ImgShow = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Flashcard.ShowDialog()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ToothCharting.ShowDialog()
    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' OkOnly gives a single button, so the return value of MsgBox is not needed.
        MsgBox("If you have any suggestions for other features, let me know at http://helpdesk.example/ .", MsgBoxStyle.OkOnly, Nothing)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Procedures.ShowDialog()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        DentalBurs.ShowDialog()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ToothAnatomy.ShowDialog()
    End Sub
End Class
