''' <summary>
''' Instrument dialog whose OK and Cancel buttons close it and pass the chosen result to the code
''' that showed it; Button1 displays a fixed description of the suction tool.
''' </summary>
Public Class HVEImg
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' A Cancel result lets the caller tell that the dialog was dismissed.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("HVE (AKA Large Suction): To evacuate large volumes of fluids and debris from the oral cavity.  It is usually used with the High Speed Handpiece.")
    End Sub
End Class
