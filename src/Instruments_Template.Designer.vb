<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Instruments_Template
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
        Me.HVE = New System.Windows.Forms.CheckBox()
        Me.Saliva = New System.Windows.Forms.CheckBox()
        Me.CottonPliers = New System.Windows.Forms.CheckBox()
        Me.CottonTip = New System.Windows.Forms.CheckBox()
        Me.Mirror = New System.Windows.Forms.CheckBox()
        Me.Explorer = New System.Windows.Forms.CheckBox()
        Me.SpoonExcavator = New System.Windows.Forms.CheckBox()
        Me.Plastic = New System.Windows.Forms.CheckBox()
        Me.Hollenbach = New System.Windows.Forms.CheckBox()
        Me.Packing = New System.Windows.Forms.CheckBox()
        Me.Condenser = New System.Windows.Forms.CheckBox()
        Me.Bib = New System.Windows.Forms.CheckBox()
        Me.Scissors = New System.Windows.Forms.CheckBox()
        Me.Dycal = New System.Windows.Forms.CheckBox()
        Me.Gauze = New System.Windows.Forms.CheckBox()
        Me.NeedleProtector = New System.Windows.Forms.CheckBox()
        Me.AirWater = New System.Windows.Forms.CheckBox()
        Me.Articulating = New System.Windows.Forms.CheckBox()
        Me.Spatula = New System.Windows.Forms.CheckBox()
        Me.Glick = New System.Windows.Forms.CheckBox()
        Me.EndoRuler = New System.Windows.Forms.CheckBox()
        Me.Matrix = New System.Windows.Forms.CheckBox()
        Me.AmalgamCarrier = New System.Windows.Forms.CheckBox()
        Me.AmalgamWell = New System.Windows.Forms.CheckBox()
        Me.Cleoid = New System.Windows.Forms.CheckBox()
        Me.WallCarver = New System.Windows.Forms.CheckBox()
        Me.Burnisher = New System.Windows.Forms.CheckBox()
        Me.IPC = New System.Windows.Forms.CheckBox()
        Me.PeriodontalProbe = New System.Windows.Forms.CheckBox()
        Me.EndoExplorer = New System.Windows.Forms.CheckBox()
        Me.Spreader = New System.Windows.Forms.CheckBox()
        Me.bClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'HVE
        '
        Me.HVE.AutoSize = True
        Me.HVE.Location = New System.Drawing.Point(32, 31)
        Me.HVE.Name = "HVE"
        Me.HVE.Size = New System.Drawing.Size(123, 17)
        Me.HVE.TabIndex = 0
        Me.HVE.Text = "HVE (Large Suction)"
        Me.HVE.UseVisualStyleBackColor = True
        '
        'Saliva
        '
        Me.Saliva.AutoSize = True
        Me.Saliva.Location = New System.Drawing.Point(32, 54)
        Me.Saliva.Name = "Saliva"
        Me.Saliva.Size = New System.Drawing.Size(91, 17)
        Me.Saliva.TabIndex = 1
        Me.Saliva.Text = "Saliva Ejector"
        Me.Saliva.UseVisualStyleBackColor = True
        '
        'CottonPliers
        '
        Me.CottonPliers.AutoSize = True
        Me.CottonPliers.Location = New System.Drawing.Point(32, 77)
        Me.CottonPliers.Name = "CottonPliers"
        Me.CottonPliers.Size = New System.Drawing.Size(100, 17)
        Me.CottonPliers.TabIndex = 2
        Me.CottonPliers.Text = "Cotton Pliers (2)"
        Me.CottonPliers.UseVisualStyleBackColor = True
        '
        'CottonTip
        '
        Me.CottonTip.AutoSize = True
        Me.CottonTip.Location = New System.Drawing.Point(32, 100)
        Me.CottonTip.Name = "CottonTip"
        Me.CottonTip.Size = New System.Drawing.Size(125, 17)
        Me.CottonTip.TabIndex = 3
        Me.CottonTip.Text = "Cotton Tip Applicator"
        Me.CottonTip.UseVisualStyleBackColor = True
        '
        'Mirror
        '
        Me.Mirror.AutoSize = True
        Me.Mirror.Location = New System.Drawing.Point(32, 123)
        Me.Mirror.Name = "Mirror"
        Me.Mirror.Size = New System.Drawing.Size(52, 17)
        Me.Mirror.TabIndex = 4
        Me.Mirror.Text = "Mirror"
        Me.Mirror.UseVisualStyleBackColor = True
        '
        'Explorer
        '
        Me.Explorer.AutoSize = True
        Me.Explorer.Location = New System.Drawing.Point(32, 146)
        Me.Explorer.Name = "Explorer"
        Me.Explorer.Size = New System.Drawing.Size(64, 17)
        Me.Explorer.TabIndex = 5
        Me.Explorer.Text = "Explorer"
        Me.Explorer.UseVisualStyleBackColor = True
        '
        'SpoonExcavator
        '
        Me.SpoonExcavator.AutoSize = True
        Me.SpoonExcavator.Location = New System.Drawing.Point(32, 169)
        Me.SpoonExcavator.Name = "SpoonExcavator"
        Me.SpoonExcavator.Size = New System.Drawing.Size(108, 17)
        Me.SpoonExcavator.TabIndex = 6
        Me.SpoonExcavator.Text = "Spoon Excavator"
        Me.SpoonExcavator.UseVisualStyleBackColor = True
        '
        'Plastic
        '
        Me.Plastic.AutoSize = True
        Me.Plastic.Location = New System.Drawing.Point(32, 192)
        Me.Plastic.Name = "Plastic"
        Me.Plastic.Size = New System.Drawing.Size(109, 17)
        Me.Plastic.TabIndex = 7
        Me.Plastic.Text = "Plastic Instrument"
        Me.Plastic.UseVisualStyleBackColor = True
        '
        'Hollenbach
        '
        Me.Hollenbach.AutoSize = True
        Me.Hollenbach.Location = New System.Drawing.Point(32, 215)
        Me.Hollenbach.Name = "Hollenbach"
        Me.Hollenbach.Size = New System.Drawing.Size(102, 17)
        Me.Hollenbach.TabIndex = 8
        Me.Hollenbach.Text = "Half Hollenbach"
        Me.Hollenbach.UseVisualStyleBackColor = True
        '
        'Packing
        '
        Me.Packing.AutoSize = True
        Me.Packing.Location = New System.Drawing.Point(32, 238)
        Me.Packing.Name = "Packing"
        Me.Packing.Size = New System.Drawing.Size(117, 17)
        Me.Packing.TabIndex = 9
        Me.Packing.Text = "Packing Instrument"
        Me.Packing.UseVisualStyleBackColor = True
        '
        'Condenser
        '
        Me.Condenser.AutoSize = True
        Me.Condenser.Location = New System.Drawing.Point(31, 261)
        Me.Condenser.Name = "Condenser"
        Me.Condenser.Size = New System.Drawing.Size(144, 17)
        Me.Condenser.TabIndex = 19
        Me.Condenser.Text = "Condenser (Small && Large)"
        Me.Condenser.UseVisualStyleBackColor = True
        '
        'Bib
        '
        Me.Bib.AutoSize = True
        Me.Bib.Location = New System.Drawing.Point(32, 376)
        Me.Bib.Name = "Bib"
        Me.Bib.Size = New System.Drawing.Size(41, 17)
        Me.Bib.TabIndex = 17
        Me.Bib.Text = "Bib"
        Me.Bib.UseVisualStyleBackColor = True
        '
        'Scissors
        '
        Me.Scissors.AutoSize = True
        Me.Scissors.Location = New System.Drawing.Point(32, 353)
        Me.Scissors.Name = "Scissors"
        Me.Scissors.Size = New System.Drawing.Size(65, 17)
        Me.Scissors.TabIndex = 16
        Me.Scissors.Text = "Scissors"
        Me.Scissors.UseVisualStyleBackColor = True
        '
        'Dycal
        '
        Me.Dycal.AutoSize = True
        Me.Dycal.Location = New System.Drawing.Point(281, 353)
        Me.Dycal.Name = "Dycal"
        Me.Dycal.Size = New System.Drawing.Size(105, 17)
        Me.Dycal.TabIndex = 15
        Me.Dycal.Text = "Dycal Instrument"
        Me.Dycal.UseVisualStyleBackColor = True
        '
        'Gauze
        '
        Me.Gauze.AutoSize = True
        Me.Gauze.Location = New System.Drawing.Point(281, 330)
        Me.Gauze.Name = "Gauze"
        Me.Gauze.Size = New System.Drawing.Size(77, 17)
        Me.Gauze.TabIndex = 14
        Me.Gauze.Text = "2x2 Gauze"
        Me.Gauze.UseVisualStyleBackColor = True
        '
        'NeedleProtector
        '
        Me.NeedleProtector.AutoSize = True
        Me.NeedleProtector.Location = New System.Drawing.Point(281, 307)
        Me.NeedleProtector.Name = "NeedleProtector"
        Me.NeedleProtector.Size = New System.Drawing.Size(106, 17)
        Me.NeedleProtector.TabIndex = 13
        Me.NeedleProtector.Text = "Needle Protector"
        Me.NeedleProtector.UseVisualStyleBackColor = True
        '
        'AirWater
        '
        Me.AirWater.AutoSize = True
        Me.AirWater.Location = New System.Drawing.Point(281, 284)
        Me.AirWater.Name = "AirWater"
        Me.AirWater.Size = New System.Drawing.Size(105, 17)
        Me.AirWater.TabIndex = 12
        Me.AirWater.Text = "Air/Water Tip (2)"
        Me.AirWater.UseVisualStyleBackColor = True
        '
        'Articulating
        '
        Me.Articulating.AutoSize = True
        Me.Articulating.Location = New System.Drawing.Point(281, 261)
        Me.Articulating.Name = "Articulating"
        Me.Articulating.Size = New System.Drawing.Size(150, 17)
        Me.Articulating.TabIndex = 11
        Me.Articulating.Text = "Articulating Paper Forceps"
        Me.Articulating.UseVisualStyleBackColor = True
        '
        'Spatula
        '
        Me.Spatula.AutoSize = True
        Me.Spatula.Location = New System.Drawing.Point(281, 238)
        Me.Spatula.Name = "Spatula"
        Me.Spatula.Size = New System.Drawing.Size(62, 17)
        Me.Spatula.TabIndex = 10
        Me.Spatula.Text = "Spatula"
        Me.Spatula.UseVisualStyleBackColor = True
        '
        'Glick
        '
        Me.Glick.AutoSize = True
        Me.Glick.Location = New System.Drawing.Point(281, 215)
        Me.Glick.Name = "Glick"
        Me.Glick.Size = New System.Drawing.Size(50, 17)
        Me.Glick.TabIndex = 29
        Me.Glick.Text = "Glick"
        Me.Glick.UseVisualStyleBackColor = True
        '
        'EndoRuler
        '
        Me.EndoRuler.AutoSize = True
        Me.EndoRuler.Location = New System.Drawing.Point(281, 192)
        Me.EndoRuler.Name = "EndoRuler"
        Me.EndoRuler.Size = New System.Drawing.Size(183, 17)
        Me.EndoRuler.TabIndex = 28
        Me.EndoRuler.Text = "Endo Ruler (AKA Millimeter Ruler)"
        Me.EndoRuler.UseVisualStyleBackColor = True
        '
        'Matrix
        '
        Me.Matrix.AutoSize = True
        Me.Matrix.Location = New System.Drawing.Point(281, 169)
        Me.Matrix.Name = "Matrix"
        Me.Matrix.Size = New System.Drawing.Size(153, 17)
        Me.Matrix.TabIndex = 27
        Me.Matrix.Text = "Tofflemire Matrix with Band"
        Me.Matrix.UseVisualStyleBackColor = True
        '
        'AmalgamCarrier
        '
        Me.AmalgamCarrier.AutoSize = True
        Me.AmalgamCarrier.Location = New System.Drawing.Point(281, 146)
        Me.AmalgamCarrier.Name = "AmalgamCarrier"
        Me.AmalgamCarrier.Size = New System.Drawing.Size(102, 17)
        Me.AmalgamCarrier.TabIndex = 26
        Me.AmalgamCarrier.Text = "Amalgam Carrier"
        Me.AmalgamCarrier.UseVisualStyleBackColor = True
        '
        'AmalgamWell
        '
        Me.AmalgamWell.AutoSize = True
        Me.AmalgamWell.Location = New System.Drawing.Point(281, 123)
        Me.AmalgamWell.Name = "AmalgamWell"
        Me.AmalgamWell.Size = New System.Drawing.Size(93, 17)
        Me.AmalgamWell.TabIndex = 25
        Me.AmalgamWell.Text = "Amalgam Well"
        Me.AmalgamWell.UseVisualStyleBackColor = True
        '
        'Cleoid
        '
        Me.Cleoid.AutoSize = True
        Me.Cleoid.Location = New System.Drawing.Point(281, 100)
        Me.Cleoid.Name = "Cleoid"
        Me.Cleoid.Size = New System.Drawing.Size(178, 17)
        Me.Cleoid.TabIndex = 23
        Me.Cleoid.Text = "Cleoid Discoid (Small and Large)"
        Me.Cleoid.UseVisualStyleBackColor = True
        '
        'WallCarver
        '
        Me.WallCarver.AutoSize = True
        Me.WallCarver.Location = New System.Drawing.Point(281, 77)
        Me.WallCarver.Name = "WallCarver"
        Me.WallCarver.Size = New System.Drawing.Size(81, 17)
        Me.WallCarver.TabIndex = 22
        Me.WallCarver.Text = "Wall Carver"
        Me.WallCarver.UseVisualStyleBackColor = True
        '
        'Burnisher
        '
        Me.Burnisher.AutoSize = True
        Me.Burnisher.Location = New System.Drawing.Point(281, 54)
        Me.Burnisher.Name = "Burnisher"
        Me.Burnisher.Size = New System.Drawing.Size(140, 17)
        Me.Burnisher.TabIndex = 21
        Me.Burnisher.Text = "Burnisher (AKA Football)"
        Me.Burnisher.UseVisualStyleBackColor = True
        '
        'IPC
        '
        Me.IPC.AutoSize = True
        Me.IPC.Location = New System.Drawing.Point(281, 31)
        Me.IPC.Name = "IPC"
        Me.IPC.Size = New System.Drawing.Size(144, 17)
        Me.IPC.TabIndex = 20
        Me.IPC.Text = "IPC (interprozimal Carver)"
        Me.IPC.UseVisualStyleBackColor = True
        '
        'PeriodontalProbe
        '
        Me.PeriodontalProbe.AutoSize = True
        Me.PeriodontalProbe.Location = New System.Drawing.Point(31, 330)
        Me.PeriodontalProbe.Name = "PeriodontalProbe"
        Me.PeriodontalProbe.Size = New System.Drawing.Size(110, 17)
        Me.PeriodontalProbe.TabIndex = 33
        Me.PeriodontalProbe.Text = "Periodontal Probe"
        Me.PeriodontalProbe.UseVisualStyleBackColor = True
        '
        'EndoExplorer
        '
        Me.EndoExplorer.AutoSize = True
        Me.EndoExplorer.Location = New System.Drawing.Point(32, 307)
        Me.EndoExplorer.Name = "EndoExplorer"
        Me.EndoExplorer.Size = New System.Drawing.Size(92, 17)
        Me.EndoExplorer.TabIndex = 32
        Me.EndoExplorer.Text = "Endo Explorer"
        Me.EndoExplorer.UseVisualStyleBackColor = True
        '
        'Spreader
        '
        Me.Spreader.AutoSize = True
        Me.Spreader.Location = New System.Drawing.Point(32, 284)
        Me.Spreader.Name = "Spreader"
        Me.Spreader.Size = New System.Drawing.Size(154, 17)
        Me.Spreader.TabIndex = 31
        Me.Spreader.Text = "Spreader (Small and Large)"
        Me.Spreader.UseVisualStyleBackColor = True
        '
        'bClose
        '
        Me.bClose.Location = New System.Drawing.Point(557, 416)
        Me.bClose.Name = "bClose"
        Me.bClose.Size = New System.Drawing.Size(75, 23)
        Me.bClose.TabIndex = 36
        Me.bClose.Text = "Close"
        Me.bClose.UseVisualStyleBackColor = True
        '
        'Instruments_Template
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(723, 447)
        Me.Controls.Add(Me.bClose)
        Me.Controls.Add(Me.PeriodontalProbe)
        Me.Controls.Add(Me.EndoExplorer)
        Me.Controls.Add(Me.Spreader)
        Me.Controls.Add(Me.Glick)
        Me.Controls.Add(Me.EndoRuler)
        Me.Controls.Add(Me.Matrix)
        Me.Controls.Add(Me.AmalgamCarrier)
        Me.Controls.Add(Me.AmalgamWell)
        Me.Controls.Add(Me.Cleoid)
        Me.Controls.Add(Me.WallCarver)
        Me.Controls.Add(Me.Burnisher)
        Me.Controls.Add(Me.IPC)
        Me.Controls.Add(Me.Condenser)
        Me.Controls.Add(Me.Bib)
        Me.Controls.Add(Me.Scissors)
        Me.Controls.Add(Me.Dycal)
        Me.Controls.Add(Me.Gauze)
        Me.Controls.Add(Me.NeedleProtector)
        Me.Controls.Add(Me.AirWater)
        Me.Controls.Add(Me.Articulating)
        Me.Controls.Add(Me.Spatula)
        Me.Controls.Add(Me.Packing)
        Me.Controls.Add(Me.Hollenbach)
        Me.Controls.Add(Me.Plastic)
        Me.Controls.Add(Me.SpoonExcavator)
        Me.Controls.Add(Me.Explorer)
        Me.Controls.Add(Me.Mirror)
        Me.Controls.Add(Me.CottonTip)
        Me.Controls.Add(Me.CottonPliers)
        Me.Controls.Add(Me.Saliva)
        Me.Controls.Add(Me.HVE)
        Me.Name = "Instruments_Template"
        Me.Text = "Dental Instruments"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HVE As System.Windows.Forms.CheckBox
    Friend WithEvents Saliva As System.Windows.Forms.CheckBox
    Friend WithEvents CottonPliers As System.Windows.Forms.CheckBox
    Friend WithEvents CottonTip As System.Windows.Forms.CheckBox
    Friend WithEvents Mirror As System.Windows.Forms.CheckBox
    Friend WithEvents Explorer As System.Windows.Forms.CheckBox
    Friend WithEvents SpoonExcavator As System.Windows.Forms.CheckBox
    Friend WithEvents Plastic As System.Windows.Forms.CheckBox
    Friend WithEvents Hollenbach As System.Windows.Forms.CheckBox
    Friend WithEvents Packing As System.Windows.Forms.CheckBox
    Friend WithEvents Condenser As System.Windows.Forms.CheckBox
    Friend WithEvents Bib As System.Windows.Forms.CheckBox
    Friend WithEvents Scissors As System.Windows.Forms.CheckBox
    Friend WithEvents Dycal As System.Windows.Forms.CheckBox
    Friend WithEvents Gauze As System.Windows.Forms.CheckBox
    Friend WithEvents NeedleProtector As System.Windows.Forms.CheckBox
    Friend WithEvents AirWater As System.Windows.Forms.CheckBox
    Friend WithEvents Articulating As System.Windows.Forms.CheckBox
    Friend WithEvents Spatula As System.Windows.Forms.CheckBox
    Friend WithEvents Glick As System.Windows.Forms.CheckBox
    Friend WithEvents EndoRuler As System.Windows.Forms.CheckBox
    Friend WithEvents Matrix As System.Windows.Forms.CheckBox
    Friend WithEvents AmalgamCarrier As System.Windows.Forms.CheckBox
    Friend WithEvents AmalgamWell As System.Windows.Forms.CheckBox
    Friend WithEvents Cleoid As System.Windows.Forms.CheckBox
    Friend WithEvents WallCarver As System.Windows.Forms.CheckBox
    Friend WithEvents Burnisher As System.Windows.Forms.CheckBox
    Friend WithEvents IPC As System.Windows.Forms.CheckBox
    Friend WithEvents PeriodontalProbe As System.Windows.Forms.CheckBox
    Friend WithEvents EndoExplorer As System.Windows.Forms.CheckBox
    Friend WithEvents Spreader As System.Windows.Forms.CheckBox
    Friend WithEvents bClose As System.Windows.Forms.Button
End Class
