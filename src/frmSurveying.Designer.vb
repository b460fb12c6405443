<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSurveying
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSurveying))
        Me.btnLatDep = New System.Windows.Forms.Button()
        Me.btnAzimuth = New System.Windows.Forms.Button()
        Me.btnTravArea = New System.Windows.Forms.Button()
        Me.btnPtElv = New System.Windows.Forms.Button()
        Me.btnPtElvIncl = New System.Windows.Forms.Button()
        Me.btnStadIncl = New System.Windows.Forms.Button()
        Me.btnVolGrdSq = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnLatDep
        '
        Me.btnLatDep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLatDep.Location = New System.Drawing.Point(12, 12)
        Me.btnLatDep.Name = "btnLatDep"
        Me.btnLatDep.Size = New System.Drawing.Size(203, 33)
        Me.btnLatDep.TabIndex = 0
        Me.btnLatDep.Text = "Latitude and Departure"
        Me.btnLatDep.UseVisualStyleBackColor = True
        '
        'btnAzimuth
        '
        Me.btnAzimuth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAzimuth.Location = New System.Drawing.Point(12, 51)
        Me.btnAzimuth.Name = "btnAzimuth"
        Me.btnAzimuth.Size = New System.Drawing.Size(203, 33)
        Me.btnAzimuth.TabIndex = 1
        Me.btnAzimuth.Text = "Azimuth of a Traverse Leg"
        Me.btnAzimuth.UseVisualStyleBackColor = True
        '
        'btnTravArea
        '
        Me.btnTravArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTravArea.Location = New System.Drawing.Point(12, 90)
        Me.btnTravArea.Name = "btnTravArea"
        Me.btnTravArea.Size = New System.Drawing.Size(203, 33)
        Me.btnTravArea.TabIndex = 2
        Me.btnTravArea.Text = "Area of Traverse"
        Me.btnTravArea.UseVisualStyleBackColor = True
        '
        'btnPtElv
        '
        Me.btnPtElv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPtElv.Location = New System.Drawing.Point(12, 129)
        Me.btnPtElv.Name = "btnPtElv"
        Me.btnPtElv.Size = New System.Drawing.Size(203, 33)
        Me.btnPtElv.TabIndex = 3
        Me.btnPtElv.Text = "Point Elevations from HI"
        Me.btnPtElv.UseVisualStyleBackColor = True
        '
        'btnPtElvIncl
        '
        Me.btnPtElvIncl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPtElvIncl.Location = New System.Drawing.Point(12, 168)
        Me.btnPtElvIncl.Name = "btnPtElvIncl"
        Me.btnPtElvIncl.Size = New System.Drawing.Size(203, 33)
        Me.btnPtElvIncl.TabIndex = 4
        Me.btnPtElvIncl.Text = "Point Elev. - Inclined Sighting"
        Me.btnPtElvIncl.UseVisualStyleBackColor = True
        '
        'btnStadIncl
        '
        Me.btnStadIncl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStadIncl.Location = New System.Drawing.Point(12, 207)
        Me.btnStadIncl.Name = "btnStadIncl"
        Me.btnStadIncl.Size = New System.Drawing.Size(203, 33)
        Me.btnStadIncl.TabIndex = 5
        Me.btnStadIncl.Text = "Stadia Dist. - Inclined Sighting"
        Me.btnStadIncl.UseVisualStyleBackColor = True
        '
        'btnVolGrdSq
        '
        Me.btnVolGrdSq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVolGrdSq.Location = New System.Drawing.Point(12, 246)
        Me.btnVolGrdSq.Name = "btnVolGrdSq"
        Me.btnVolGrdSq.Size = New System.Drawing.Size(203, 33)
        Me.btnVolGrdSq.TabIndex = 6
        Me.btnVolGrdSq.Text = "Volume - Grid Square Method"
        Me.btnVolGrdSq.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(221, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(225, 33)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Calculate the latitude and departure of a traverse leg."
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(221, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(225, 33)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Calculate the azimuth of a traverse leg."
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(221, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(225, 33)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Calculate the area of a traverse by the coordinate method."
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(221, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(225, 33)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Calculate point elevations from the height of instrument (HI)."
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(221, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(225, 33)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Calculate point elevations from inclined sightings."
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(221, 207)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(225, 33)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Calculate a distance measured by stadia with an inclined sighting."
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(221, 246)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(225, 33)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Calculate an earthwork volume by the grid square method."
        '
        'frmSurveying
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(458, 289)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnVolGrdSq)
        Me.Controls.Add(Me.btnStadIncl)
        Me.Controls.Add(Me.btnPtElvIncl)
        Me.Controls.Add(Me.btnPtElv)
        Me.Controls.Add(Me.btnTravArea)
        Me.Controls.Add(Me.btnAzimuth)
        Me.Controls.Add(Me.btnLatDep)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSurveying"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Surveying Calculator - Topographic Surveying"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnLatDep As System.Windows.Forms.Button
    Friend WithEvents btnAzimuth As System.Windows.Forms.Button
    Friend WithEvents btnTravArea As System.Windows.Forms.Button
    Friend WithEvents btnPtElv As System.Windows.Forms.Button
    Friend WithEvents btnPtElvIncl As System.Windows.Forms.Button
    Friend WithEvents btnStadIncl As System.Windows.Forms.Button
    Friend WithEvents btnVolGrdSq As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
