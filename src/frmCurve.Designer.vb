<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCurve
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCurve))
        Me.btnHorCrvTanOff = New System.Windows.Forms.Button()
        Me.btnHorCrvPIPC = New System.Windows.Forms.Button()
        Me.btnHorCrvLC = New System.Windows.Forms.Button()
        Me.btnHorCrvDeg = New System.Windows.Forms.Button()
        Me.btnHorCrvLCh = New System.Windows.Forms.Button()
        Me.btnHorCrvAng = New System.Windows.Forms.Button()
        Me.btnHorCrvRad = New System.Windows.Forms.Button()
        Me.btnSpirCrvReqLngth = New System.Windows.Forms.Button()
        Me.btnSpirCrvDeflAng = New System.Windows.Forms.Button()
        Me.btnSpirCrvLngth = New System.Windows.Forms.Button()
        Me.btnVertCrvMdlOrd = New System.Windows.Forms.Button()
        Me.btnVertCrvPntElev = New System.Windows.Forms.Button()
        Me.btnVertCrvGrdChng = New System.Windows.Forms.Button()
        Me.btnHorCrvOffAng = New System.Windows.Forms.Button()
        Me.btnVertCrvTrnPt = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnHorCrvTanOff
        '
        Me.btnHorCrvTanOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHorCrvTanOff.Location = New System.Drawing.Point(12, 246)
        Me.btnHorCrvTanOff.Name = "btnHorCrvTanOff"
        Me.btnHorCrvTanOff.Size = New System.Drawing.Size(203, 33)
        Me.btnHorCrvTanOff.TabIndex = 83
        Me.btnHorCrvTanOff.Text = "Horiz. Curve - Tangent Offset "
        Me.btnHorCrvTanOff.UseVisualStyleBackColor = True
        '
        'btnHorCrvPIPC
        '
        Me.btnHorCrvPIPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHorCrvPIPC.Location = New System.Drawing.Point(12, 207)
        Me.btnHorCrvPIPC.Name = "btnHorCrvPIPC"
        Me.btnHorCrvPIPC.Size = New System.Drawing.Size(203, 33)
        Me.btnHorCrvPIPC.TabIndex = 82
        Me.btnHorCrvPIPC.Text = "Horiz. Curve - PI to PC/PT Dist."
        Me.btnHorCrvPIPC.UseVisualStyleBackColor = True
        '
        'btnHorCrvLC
        '
        Me.btnHorCrvLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHorCrvLC.Location = New System.Drawing.Point(12, 168)
        Me.btnHorCrvLC.Name = "btnHorCrvLC"
        Me.btnHorCrvLC.Size = New System.Drawing.Size(203, 33)
        Me.btnHorCrvLC.TabIndex = 81
        Me.btnHorCrvLC.Text = "Horiz. Curve - Length of Curve"
        Me.btnHorCrvLC.UseVisualStyleBackColor = True
        '
        'btnHorCrvDeg
        '
        Me.btnHorCrvDeg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHorCrvDeg.Location = New System.Drawing.Point(12, 129)
        Me.btnHorCrvDeg.Name = "btnHorCrvDeg"
        Me.btnHorCrvDeg.Size = New System.Drawing.Size(203, 33)
        Me.btnHorCrvDeg.TabIndex = 80
        Me.btnHorCrvDeg.Text = "Horiz. Curve - Deg. of Curve"
        Me.btnHorCrvDeg.UseVisualStyleBackColor = True
        '
        'btnHorCrvLCh
        '
        Me.btnHorCrvLCh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHorCrvLCh.Location = New System.Drawing.Point(12, 51)
        Me.btnHorCrvLCh.Name = "btnHorCrvLCh"
        Me.btnHorCrvLCh.Size = New System.Drawing.Size(203, 33)
        Me.btnHorCrvLCh.TabIndex = 79
        Me.btnHorCrvLCh.Text = "Horiz. Curve - Chord Length"
        Me.btnHorCrvLCh.UseVisualStyleBackColor = True
        '
        'btnHorCrvAng
        '
        Me.btnHorCrvAng.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHorCrvAng.Location = New System.Drawing.Point(12, 12)
        Me.btnHorCrvAng.Name = "btnHorCrvAng"
        Me.btnHorCrvAng.Size = New System.Drawing.Size(203, 33)
        Me.btnHorCrvAng.TabIndex = 78
        Me.btnHorCrvAng.Text = "Horiz. Curve - Central Angle"
        Me.btnHorCrvAng.UseVisualStyleBackColor = True
        '
        'btnHorCrvRad
        '
        Me.btnHorCrvRad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHorCrvRad.Location = New System.Drawing.Point(12, 90)
        Me.btnHorCrvRad.Name = "btnHorCrvRad"
        Me.btnHorCrvRad.Size = New System.Drawing.Size(203, 33)
        Me.btnHorCrvRad.TabIndex = 77
        Me.btnHorCrvRad.Text = "Horiz. Curve - Radius"
        Me.btnHorCrvRad.UseVisualStyleBackColor = True
        '
        'btnSpirCrvReqLngth
        '
        Me.btnSpirCrvReqLngth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpirCrvReqLngth.Location = New System.Drawing.Point(452, 246)
        Me.btnSpirCrvReqLngth.Name = "btnSpirCrvReqLngth"
        Me.btnSpirCrvReqLngth.Size = New System.Drawing.Size(203, 33)
        Me.btnSpirCrvReqLngth.TabIndex = 92
        Me.btnSpirCrvReqLngth.Text = "Spiral Curve - Required Length"
        Me.btnSpirCrvReqLngth.UseVisualStyleBackColor = True
        '
        'btnSpirCrvDeflAng
        '
        Me.btnSpirCrvDeflAng.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpirCrvDeflAng.Location = New System.Drawing.Point(452, 207)
        Me.btnSpirCrvDeflAng.Name = "btnSpirCrvDeflAng"
        Me.btnSpirCrvDeflAng.Size = New System.Drawing.Size(203, 33)
        Me.btnSpirCrvDeflAng.TabIndex = 91
        Me.btnSpirCrvDeflAng.Text = "Spiral Curve - Deflection Angle"
        Me.btnSpirCrvDeflAng.UseVisualStyleBackColor = True
        '
        'btnSpirCrvLngth
        '
        Me.btnSpirCrvLngth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpirCrvLngth.Location = New System.Drawing.Point(452, 168)
        Me.btnSpirCrvLngth.Name = "btnSpirCrvLngth"
        Me.btnSpirCrvLngth.Size = New System.Drawing.Size(203, 33)
        Me.btnSpirCrvLngth.TabIndex = 90
        Me.btnSpirCrvLngth.Text = "Spiral Curve - Spiral Length"
        Me.btnSpirCrvLngth.UseVisualStyleBackColor = True
        '
        'btnVertCrvMdlOrd
        '
        Me.btnVertCrvMdlOrd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVertCrvMdlOrd.Location = New System.Drawing.Point(452, 129)
        Me.btnVertCrvMdlOrd.Name = "btnVertCrvMdlOrd"
        Me.btnVertCrvMdlOrd.Size = New System.Drawing.Size(203, 33)
        Me.btnVertCrvMdlOrd.TabIndex = 89
        Me.btnVertCrvMdlOrd.Text = "Vert. Curve - Middle Ordinate"
        Me.btnVertCrvMdlOrd.UseVisualStyleBackColor = True
        '
        'btnVertCrvPntElev
        '
        Me.btnVertCrvPntElev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVertCrvPntElev.Location = New System.Drawing.Point(452, 51)
        Me.btnVertCrvPntElev.Name = "btnVertCrvPntElev"
        Me.btnVertCrvPntElev.Size = New System.Drawing.Size(203, 33)
        Me.btnVertCrvPntElev.TabIndex = 88
        Me.btnVertCrvPntElev.Text = "Vert. Curve - Point Elevation"
        Me.btnVertCrvPntElev.UseVisualStyleBackColor = True
        '
        'btnVertCrvGrdChng
        '
        Me.btnVertCrvGrdChng.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVertCrvGrdChng.Location = New System.Drawing.Point(452, 12)
        Me.btnVertCrvGrdChng.Name = "btnVertCrvGrdChng"
        Me.btnVertCrvGrdChng.Size = New System.Drawing.Size(203, 33)
        Me.btnVertCrvGrdChng.TabIndex = 87
        Me.btnVertCrvGrdChng.Text = "Vert. Curve - Grade Change"
        Me.btnVertCrvGrdChng.UseVisualStyleBackColor = True
        '
        'btnHorCrvOffAng
        '
        Me.btnHorCrvOffAng.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHorCrvOffAng.Location = New System.Drawing.Point(12, 285)
        Me.btnHorCrvOffAng.Name = "btnHorCrvOffAng"
        Me.btnHorCrvOffAng.Size = New System.Drawing.Size(203, 33)
        Me.btnHorCrvOffAng.TabIndex = 86
        Me.btnHorCrvOffAng.Text = "Horiz. Curve - Offset Angle"
        Me.btnHorCrvOffAng.UseVisualStyleBackColor = True
        '
        'btnVertCrvTrnPt
        '
        Me.btnVertCrvTrnPt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVertCrvTrnPt.Location = New System.Drawing.Point(452, 90)
        Me.btnVertCrvTrnPt.Name = "btnVertCrvTrnPt"
        Me.btnVertCrvTrnPt.Size = New System.Drawing.Size(203, 33)
        Me.btnVertCrvTrnPt.TabIndex = 85
        Me.btnVertCrvTrnPt.Text = "Vert. Curve - Turning Point"
        Me.btnVertCrvTrnPt.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(221, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(225, 33)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "Calculate the length of curve for a horizontal curve."
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(221, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(225, 33)
        Me.Label9.TabIndex = 100
        Me.Label9.Text = "Calculate the central angle of a horizontal curve."
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(221, 51)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(225, 33)
        Me.Label10.TabIndex = 101
        Me.Label10.Text = "Calculate the chord length of a horizontal curve."
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(221, 90)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(225, 33)
        Me.Label11.TabIndex = 102
        Me.Label11.Text = "Calculate the radius of a horizontal curve."
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(221, 129)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(225, 33)
        Me.Label12.TabIndex = 103
        Me.Label12.Text = "Calculate the degree of curve of a horizontal curve."
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(221, 207)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(225, 33)
        Me.Label13.TabIndex = 104
        Me.Label13.Text = "Calc. the dist. from the point of intersection (PI) to the point of curvature (PC" & ")."
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(221, 246)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(225, 33)
        Me.Label14.TabIndex = 105
        Me.Label14.Text = "Calculate the tangent offset to a point on the curve."
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(221, 285)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(225, 33)
        Me.Label15.TabIndex = 106
        Me.Label15.Text = "Calculate the offset angle for a horizontal curve."
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(661, 12)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(225, 33)
        Me.Label16.TabIndex = 107
        Me.Label16.Text = "Calculate the grade change for a vertical curve."
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(661, 51)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(225, 33)
        Me.Label17.TabIndex = 108
        Me.Label17.Text = "Calculate the elevation of a point on a vertical curve."
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(661, 90)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(225, 33)
        Me.Label18.TabIndex = 109
        Me.Label18.Text = "Calculate the turning point of a vertical curve."
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(661, 129)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(225, 33)
        Me.Label19.TabIndex = 110
        Me.Label19.Text = "Calculate the middle ordinate of a vertical curve."
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(661, 168)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(225, 33)
        Me.Label20.TabIndex = 111
        Me.Label20.Text = "Calculate the length of a spiral for a spiral curve."
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(661, 207)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(225, 33)
        Me.Label21.TabIndex = 112
        Me.Label21.Text = "Calculate the deflection angle of a spiral curve."
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(661, 246)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(225, 33)
        Me.Label22.TabIndex = 113
        Me.Label22.Text = "Calculate the required length of a spiral curve."
        '
        'frmCurve
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(904, 328)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnSpirCrvReqLngth)
        Me.Controls.Add(Me.btnSpirCrvDeflAng)
        Me.Controls.Add(Me.btnSpirCrvLngth)
        Me.Controls.Add(Me.btnVertCrvMdlOrd)
        Me.Controls.Add(Me.btnVertCrvPntElev)
        Me.Controls.Add(Me.btnVertCrvGrdChng)
        Me.Controls.Add(Me.btnHorCrvOffAng)
        Me.Controls.Add(Me.btnVertCrvTrnPt)
        Me.Controls.Add(Me.btnHorCrvTanOff)
        Me.Controls.Add(Me.btnHorCrvPIPC)
        Me.Controls.Add(Me.btnHorCrvLC)
        Me.Controls.Add(Me.btnHorCrvDeg)
        Me.Controls.Add(Me.btnHorCrvLCh)
        Me.Controls.Add(Me.btnHorCrvAng)
        Me.Controls.Add(Me.btnHorCrvRad)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCurve"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CE CALC - Surveying Calculator - Curve Geometry"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnHorCrvTanOff As System.Windows.Forms.Button
    Friend WithEvents btnHorCrvPIPC As System.Windows.Forms.Button
    Friend WithEvents btnHorCrvLC As System.Windows.Forms.Button
    Friend WithEvents btnHorCrvDeg As System.Windows.Forms.Button
    Friend WithEvents btnHorCrvLCh As System.Windows.Forms.Button
    Friend WithEvents btnHorCrvAng As System.Windows.Forms.Button
    Friend WithEvents btnHorCrvRad As System.Windows.Forms.Button
    Friend WithEvents btnSpirCrvReqLngth As System.Windows.Forms.Button
    Friend WithEvents btnSpirCrvDeflAng As System.Windows.Forms.Button
    Friend WithEvents btnSpirCrvLngth As System.Windows.Forms.Button
    Friend WithEvents btnVertCrvMdlOrd As System.Windows.Forms.Button
    Friend WithEvents btnVertCrvPntElev As System.Windows.Forms.Button
    Friend WithEvents btnVertCrvGrdChng As System.Windows.Forms.Button
    Friend WithEvents btnHorCrvOffAng As System.Windows.Forms.Button
    Friend WithEvents btnVertCrvTrnPt As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
End Class
