<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Trays
    Inherits DentalHelper.Instruments_Template

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.bReset = New System.Windows.Forms.Button()
        Me.TestTray = New System.Windows.Forms.Button()
        Me.ShowTray = New System.Windows.Forms.Button()
        Me.ListBoxTray = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(506, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 41)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "1) select the tray that you are interested in:"
        '
        'bReset
        '
        Me.bReset.ForeColor = System.Drawing.Color.Blue
        Me.bReset.Location = New System.Drawing.Point(512, 327)
        Me.bReset.Name = "bReset"
        Me.bReset.Size = New System.Drawing.Size(75, 23)
        Me.bReset.TabIndex = 41
        Me.bReset.Text = "Reset"
        Me.bReset.UseVisualStyleBackColor = True
        '
        'TestTray
        '
        Me.TestTray.Location = New System.Drawing.Point(604, 326)
        Me.TestTray.Name = "TestTray"
        Me.TestTray.Size = New System.Drawing.Size(75, 23)
        Me.TestTray.TabIndex = 43
        Me.TestTray.Text = "Test"
        Me.TestTray.UseVisualStyleBackColor = True
        '
        'ShowTray
        '
        Me.ShowTray.Location = New System.Drawing.Point(512, 169)
        Me.ShowTray.Name = "ShowTray"
        Me.ShowTray.Size = New System.Drawing.Size(75, 23)
        Me.ShowTray.TabIndex = 44
        Me.ShowTray.Text = "Show"
        Me.ShowTray.UseVisualStyleBackColor = True
        '
        'ListBoxTray
        '
        Me.ListBoxTray.FormattingEnabled = True
        Me.ListBoxTray.Items.AddRange(New Object() {"Exam", "Composite", "Amalgam", "Endodontic"})
        Me.ListBoxTray.Location = New System.Drawing.Point(512, 74)
        Me.ListBoxTray.Name = "ListBoxTray"
        Me.ListBoxTray.Size = New System.Drawing.Size(140, 56)
        Me.ListBoxTray.TabIndex = 45
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(509, 147)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(132, 16)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "2) Show the items."
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(509, 218)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(170, 106)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "3) Reset and Test your knowledge by selecting the instruments that you believe are" & _
            " needed for that selected tray."
        '
        'Trays
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(723, 447)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ListBoxTray)
        Me.Controls.Add(Me.ShowTray)
        Me.Controls.Add(Me.TestTray)
        Me.Controls.Add(Me.bReset)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Trays"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.bReset, 0)
        Me.Controls.SetChildIndex(Me.TestTray, 0)
        Me.Controls.SetChildIndex(Me.ShowTray, 0)
        Me.Controls.SetChildIndex(Me.ListBoxTray, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bReset As System.Windows.Forms.Button
    Friend WithEvents TestTray As System.Windows.Forms.Button
    Friend WithEvents ShowTray As System.Windows.Forms.Button
    Friend WithEvents ListBoxTray As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
