''' <summary>
''' Runs the About dialog. On load it builds the window title from the assembly information and
''' fills each label and the description box with fixed text. Clicking a label swaps its text for a
''' shorter form. Any change to the description box's text is replaced by one fixed message. The OK
''' button closes the form.
''' </summary>
Public NotInheritable Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the title of the form.
        Dim ApplicationTitle As String
        ' An empty assembly title falls back to the assembly name with its last extension removed,
        ' so the name "Tools.Viewer" gives "Tools".
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        ' With the title "Viewer", the caption reads "About Viewer".
        Me.Text = String.Format("About {0}", ApplicationTitle)
        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = "Dental Helper (http://dentalhelper.example/)"
        Me.LabelVersion.Text = "2.0"
        Me.LabelCopyright.Text = "Copyright © 2009 Alex Example"
        Me.LabelCompanyName.Text = "Author: Alex Example (alex@dentalhelper.example)"
        ' This assignment raises TextChanged whenever it changes the box's text, and that handler
        ' then overwrites it, so the fixed message is what ends up shown.
        Me.TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    ''' <summary>
    ''' Closing here dismisses the dialog; no state is kept between showings.
    ''' </summary>
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each label click handler replaces the text set in Load with a shorter variant. The longer
    ''' text returns only when the form is loaded again.
    ''' </summary>
    Private Sub LabelProductName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelProductName.Click
        LabelProductName.Text = "Dental Helper"
    End Sub

    Private Sub LabelVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelVersion.Click
        LabelVersion.Text = "2.0"
    End Sub

    Private Sub LabelCopyright_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCopyright.Click
        LabelCopyright.Text = "Copyright (c) 2009 Alex Example"
    End Sub

    Private Sub LabelCompanyName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCompanyName.Click
        LabelCompanyName.Text = "Alex Example"
    End Sub

    ''' <summary>
    ''' Runs on every text change, including the one made in Load, and always sets the same message.
    ''' The assembly description therefore has no visible effect.
    ''' </summary>
    Private Sub TextBoxDescription_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDescription.TextChanged
        TextBoxDescription.Text = "Dental Helper is a free program designed to help you become more familiar with dental instruments and procedures." + vbCrLf + vbCrLf + "If you have any feedback, please go to http://dentalhelper.example/." + vbCrLf + vbCrLf + "I would also like to thank the Union Gospel Mission Dental Clinic for allowing me to volunteer there, and I would like to extend my gratitude to the following individuals for their guidance: " + vbCrLf + "Jane Doe" + vbCrLf + "Mary Major" + vbCrLf + "Dr. Roe" + vbCrLf + "Dr. Stone" + vbCrLf + "Dr. Field" + vbCrLf + "Dr. Hill" + vbCrLf + "Dr. Lake" + vbCrLf + vbCrLf + "Check for the latest version at http://dentalhelper.example" + vbCrLf + vbCrLf + "THIS SOFTWARE IS PROVIDED BY THE COPYRIGHT HOLDERS AND CONTRIBUTORS ""AS IS"" AND ANY EXPRESS OR IMPLIED WARRANTIES, INCLUDING, BUT NOT LIMITED TO, THE IMPLIED WARRANTIES OF MERCHANTABILITY AND FITNESS FOR A PARTICULAR PURPOSE ARE DISCLAIMED. IN NO EVENT SHALL THE AUTHORS OR CONTRIBUTORS BE LIABLE FOR ANY DIRECT, INDIRECT, INCIDENTAL, SPECIAL, EXEMPLARY, OR CONSEQUENTIAL DAMAGES (INCLUDING, BUT NOT LIMITED TO, PROCUREMENT OF SUBSTITUTE GOODS OR SERVICES; LOSS OF USE, DATA, OR PROFITS; OR BUSINESS INTERRUPTION) HOWEVER CAUSED AND ON ANY THEORY OF LIABILITY, WHETHER IN CONTRACT, STRICT LIABILITY, OR TORT (INCLUDING NEGLIGENCE OR OTHERWISE) ARISING IN ANY WAY OUT OF THE USE OF THIS SOFTWARE, EVEN IF ADVISED OF THE POSSIBILITY OF SUCH DAMAGE."
    End Sub

    ''' <summary>
    ''' Empty, so the panel keeps its default painting.
    ''' </summary>
    Private Sub TableLayoutPanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TableLayoutPanel.Paint

    End Sub
End Class
