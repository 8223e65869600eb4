<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChartColoring
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChartColoring))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.PictureOrig = New System.Windows.Forms.PictureBox
        Me.PictureLingual = New System.Windows.Forms.PictureBox
        Me.PictureBuccal = New System.Windows.Forms.PictureBox
        Me.PictureMO = New System.Windows.Forms.PictureBox
        Me.PictureMissing = New System.Windows.Forms.PictureBox
        Me.PictureExtract = New System.Windows.Forms.PictureBox
        Me.PictureDO = New System.Windows.Forms.PictureBox
        Me.PictureOcclusal = New System.Windows.Forms.PictureBox
        Me.PictureMOD = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureOrig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureLingual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBuccal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureMO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureMissing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureExtract, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureDO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureOcclusal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureMOD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(211, 438)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'PictureOrig
        '
        Me.PictureOrig.Image = CType(resources.GetObject("PictureOrig.Image"), System.Drawing.Image)
        Me.PictureOrig.Location = New System.Drawing.Point(12, 18)
        Me.PictureOrig.Name = "PictureOrig"
        Me.PictureOrig.Size = New System.Drawing.Size(138, 428)
        Me.PictureOrig.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureOrig.TabIndex = 1
        Me.PictureOrig.TabStop = False
        '
        'PictureLingual
        '
        Me.PictureLingual.Image = CType(resources.GetObject("PictureLingual.Image"), System.Drawing.Image)
        Me.PictureLingual.Location = New System.Drawing.Point(12, 18)
        Me.PictureLingual.Name = "PictureLingual"
        Me.PictureLingual.Size = New System.Drawing.Size(138, 428)
        Me.PictureLingual.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureLingual.TabIndex = 2
        Me.PictureLingual.TabStop = False
        '
        'PictureBuccal
        '
        Me.PictureBuccal.Image = CType(resources.GetObject("PictureBuccal.Image"), System.Drawing.Image)
        Me.PictureBuccal.Location = New System.Drawing.Point(12, 18)
        Me.PictureBuccal.Name = "PictureBuccal"
        Me.PictureBuccal.Size = New System.Drawing.Size(138, 428)
        Me.PictureBuccal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBuccal.TabIndex = 3
        Me.PictureBuccal.TabStop = False
        '
        'PictureMO
        '
        Me.PictureMO.Image = CType(resources.GetObject("PictureMO.Image"), System.Drawing.Image)
        Me.PictureMO.Location = New System.Drawing.Point(12, 18)
        Me.PictureMO.Name = "PictureMO"
        Me.PictureMO.Size = New System.Drawing.Size(138, 428)
        Me.PictureMO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureMO.TabIndex = 5
        Me.PictureMO.TabStop = False
        '
        'PictureMissing
        '
        Me.PictureMissing.Image = CType(resources.GetObject("PictureMissing.Image"), System.Drawing.Image)
        Me.PictureMissing.Location = New System.Drawing.Point(12, 18)
        Me.PictureMissing.Name = "PictureMissing"
        Me.PictureMissing.Size = New System.Drawing.Size(138, 428)
        Me.PictureMissing.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureMissing.TabIndex = 6
        Me.PictureMissing.TabStop = False
        '
        'PictureExtract
        '
        Me.PictureExtract.Image = CType(resources.GetObject("PictureExtract.Image"), System.Drawing.Image)
        Me.PictureExtract.Location = New System.Drawing.Point(12, 18)
        Me.PictureExtract.Name = "PictureExtract"
        Me.PictureExtract.Size = New System.Drawing.Size(138, 428)
        Me.PictureExtract.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureExtract.TabIndex = 7
        Me.PictureExtract.TabStop = False
        '
        'PictureDO
        '
        Me.PictureDO.Image = CType(resources.GetObject("PictureDO.Image"), System.Drawing.Image)
        Me.PictureDO.Location = New System.Drawing.Point(12, 18)
        Me.PictureDO.Name = "PictureDO"
        Me.PictureDO.Size = New System.Drawing.Size(138, 428)
        Me.PictureDO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureDO.TabIndex = 8
        Me.PictureDO.TabStop = False
        '
        'PictureOcclusal
        '
        Me.PictureOcclusal.Image = CType(resources.GetObject("PictureOcclusal.Image"), System.Drawing.Image)
        Me.PictureOcclusal.Location = New System.Drawing.Point(12, 18)
        Me.PictureOcclusal.Name = "PictureOcclusal"
        Me.PictureOcclusal.Size = New System.Drawing.Size(138, 428)
        Me.PictureOcclusal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureOcclusal.TabIndex = 9
        Me.PictureOcclusal.TabStop = False
        '
        'PictureMOD
        '
        Me.PictureMOD.Image = CType(resources.GetObject("PictureMOD.Image"), System.Drawing.Image)
        Me.PictureMOD.Location = New System.Drawing.Point(12, 18)
        Me.PictureMOD.Name = "PictureMOD"
        Me.PictureMOD.Size = New System.Drawing.Size(138, 428)
        Me.PictureMOD.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureMOD.TabIndex = 10
        Me.PictureMOD.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(153, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(217, 221)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(156, 246)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Missing"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(156, 275)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Extract"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(156, 304)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 24)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "Occlusal"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(156, 333)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 24)
        Me.Button4.TabIndex = 15
        Me.Button4.Text = "MO"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(279, 275)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 24)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = "DO"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(279, 304)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 24)
        Me.Button6.TabIndex = 17
        Me.Button6.Text = "MOD"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(279, 333)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 24)
        Me.Button7.TabIndex = 18
        Me.Button7.Text = "Buccal"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(279, 246)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 24)
        Me.Button8.TabIndex = 19
        Me.Button8.Text = "Lingual"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(211, 409)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 20
        Me.Button9.Text = "Reset"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'ChartColoring
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(369, 479)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureMOD)
        Me.Controls.Add(Me.PictureOcclusal)
        Me.Controls.Add(Me.PictureDO)
        Me.Controls.Add(Me.PictureExtract)
        Me.Controls.Add(Me.PictureMissing)
        Me.Controls.Add(Me.PictureMO)
        Me.Controls.Add(Me.PictureBuccal)
        Me.Controls.Add(Me.PictureLingual)
        Me.Controls.Add(Me.PictureOrig)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChartColoring"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Charting"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureOrig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureLingual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBuccal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureMO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureMissing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureExtract, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureDO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureOcclusal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureMOD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents PictureOrig As System.Windows.Forms.PictureBox
    Friend WithEvents PictureLingual As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBuccal As System.Windows.Forms.PictureBox
    Friend WithEvents PictureMO As System.Windows.Forms.PictureBox
    Friend WithEvents PictureMissing As System.Windows.Forms.PictureBox
    Friend WithEvents PictureExtract As System.Windows.Forms.PictureBox
    Friend WithEvents PictureDO As System.Windows.Forms.PictureBox
    Friend WithEvents PictureOcclusal As System.Windows.Forms.PictureBox
    Friend WithEvents PictureMOD As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
End Class
