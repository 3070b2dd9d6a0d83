Imports JalveVex.Windows.Forms.Magnetic

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'ShapeButton10
        '
        Me.ShapeButton10.Text = "OK"
        Me.ShapeButton10.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShapeButton9
        '
        Me.ShapeButton9.FaceColor = System.Drawing.Color.Lavender
        Me.ShapeButton9.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShapeButton9.Location = New System.Drawing.Point(280, 24)
        Me.ShapeButton9.Name = "ShapeButton9"
        Me.ShapeButton9.PressedColor = System.Drawing.Color.Khaki
        Me.ShapeButton9.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Star5
        Me.ShapeButton9.Size = New System.Drawing.Size(40, 40)
        Me.ShapeButton9.TabIndex = 8
        Me.ShapeButton9.TabStop = False
        Me.ShapeButton9.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShapeButton8
        '
        Me.ShapeButton8.FaceColor = System.Drawing.Color.Lavender
        Me.ShapeButton8.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShapeButton8.Location = New System.Drawing.Point(232, 24)
        Me.ShapeButton8.Name = "ShapeButton8"
        Me.ShapeButton8.PressedColor = System.Drawing.Color.Khaki
        Me.ShapeButton8.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Pin
        Me.ShapeButton8.Size = New System.Drawing.Size(40, 40)
        Me.ShapeButton8.TabIndex = 7
        Me.ShapeButton8.TabStop = False
        Me.ShapeButton8.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShapeButton7
        '
        Me.ShapeButton7.FaceColor = System.Drawing.Color.Lavender
        Me.ShapeButton7.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShapeButton7.Location = New System.Drawing.Point(376, 80)
        Me.ShapeButton7.Name = "ShapeButton7"
        Me.ShapeButton7.PressedColor = System.Drawing.Color.Khaki
        Me.ShapeButton7.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Hexogon2
        Me.ShapeButton7.Size = New System.Drawing.Size(72, 48)
        Me.ShapeButton7.TabIndex = 6
        Me.ShapeButton7.TabStop = False
        Me.ShapeButton7.Text = "Shape"
        Me.ShapeButton7.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShapeButton6
        '
        Me.ShapeButton6.FaceColor = System.Drawing.Color.Lavender
        Me.ShapeButton6.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShapeButton6.Location = New System.Drawing.Point(296, 80)
        Me.ShapeButton6.Name = "ShapeButton6"
        Me.ShapeButton6.PressedColor = System.Drawing.Color.Khaki
        Me.ShapeButton6.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Hexogon
        Me.ShapeButton6.Size = New System.Drawing.Size(72, 48)
        Me.ShapeButton6.TabIndex = 5
        Me.ShapeButton6.TabStop = False
        Me.ShapeButton6.Text = "Shape"
        Me.ShapeButton6.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShapeButton5
        '
        Me.ShapeButton5.FaceColor = System.Drawing.Color.Lavender
        Me.ShapeButton5.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShapeButton5.Location = New System.Drawing.Point(8, 72)
        Me.ShapeButton5.Name = "ShapeButton5"
        Me.ShapeButton5.PressedColor = System.Drawing.Color.Khaki
        Me.ShapeButton5.Size = New System.Drawing.Size(72, 32)
        Me.ShapeButton5.TabIndex = 4
        Me.ShapeButton5.TabStop = False
        Me.ShapeButton5.Text = "Shape"
        Me.ShapeButton5.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShapeButton4
        '
        Me.ShapeButton4.FaceColor = System.Drawing.Color.Lavender
        Me.ShapeButton4.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShapeButton4.Location = New System.Drawing.Point(96, 32)
        Me.ShapeButton4.Name = "ShapeButton4"
        Me.ShapeButton4.PressedColor = System.Drawing.Color.Khaki
        Me.ShapeButton4.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Lens
        Me.ShapeButton4.Size = New System.Drawing.Size(72, 32)
        Me.ShapeButton4.TabIndex = 3
        Me.ShapeButton4.TabStop = False
        Me.ShapeButton4.Text = "Shape"
        Me.ShapeButton4.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShapeButton3
        '
        Me.ShapeButton3.FaceColor = System.Drawing.Color.Lavender
        Me.ShapeButton3.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShapeButton3.Location = New System.Drawing.Point(96, 72)
        Me.ShapeButton3.Name = "ShapeButton3"
        Me.ShapeButton3.PressedColor = System.Drawing.Color.Khaki
        Me.ShapeButton3.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Lightning
        Me.ShapeButton3.Size = New System.Drawing.Size(72, 32)
        Me.ShapeButton3.TabIndex = 2
        Me.ShapeButton3.TabStop = False
        Me.ShapeButton3.Text = "Shape"
        Me.ShapeButton3.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShapeButton2
        '
        Me.ShapeButton2.FaceColor = System.Drawing.Color.Lavender
        Me.ShapeButton2.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShapeButton2.Location = New System.Drawing.Point(184, 24)
        Me.ShapeButton2.Name = "ShapeButton2"
        Me.ShapeButton2.PressedColor = System.Drawing.Color.Khaki
        Me.ShapeButton2.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Heart
        Me.ShapeButton2.Size = New System.Drawing.Size(40, 40)
        Me.ShapeButton2.TabIndex = 1
        Me.ShapeButton2.TabStop = False
        Me.ShapeButton2.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShapeButton1
        '
        Me.ShapeButton1.FaceColor = System.Drawing.Color.Lavender
        Me.ShapeButton1.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShapeButton1.Location = New System.Drawing.Point(8, 32)
        Me.ShapeButton1.Name = "ShapeButton1"
        Me.ShapeButton1.PressedColor = System.Drawing.Color.Khaki
        Me.ShapeButton1.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Rectangle
        Me.ShapeButton1.Size = New System.Drawing.Size(72, 32)
        Me.ShapeButton1.TabIndex = 0
        Me.ShapeButton1.TabStop = False
        Me.ShapeButton1.Text = "Shape"
        Me.ShapeButton1.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'TabPage6
        '
        Me.TabPage6.Controls.AddRange(New System.Windows.Forms.Control() {Me.ShadowButton29, Me.ShadowButton30, Me.ShadowButton31, Me.ShadowButton32, Me.ShadowButton26, Me.ShadowButton24, Me.ShadowButton23, Me.ShadowButton22, Me.ShadowButton21, Me.ShadowButton20, Me.ShadowButton19, Me.ShadowButton18, Me.ShadowButton17, Me.ShadowButton15, Me.ShadowButton14, Me.ShadowButton13, Me.ShadowButton12, Me.ShadowButton11, Me.ShadowButton10, Me.ShadowButton9, Me.ShadowButton8, Me.ShadowButton7, Me.ShadowButton6, Me.ShadowButton5, Me.ShadowButton4, Me.ShadowButton3, Me.ShadowButton2, Me.ShadowButton1})
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(568, 347)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Shadow Buttons"
        '
        'ShadowButton29
        '
        Me.ShadowButton29.FaceColor = System.Drawing.Color.Lavender
        Me.ShadowButton29.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShadowButton29.Location = New System.Drawing.Point(256, 224)
        Me.ShadowButton29.Name = "ShadowButton29"
        Me.ShadowButton29.PressShadowDepth = 3
        Me.ShadowButton29.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Lens
        Me.ShadowButton29.Size = New System.Drawing.Size(75, 32)
        Me.ShadowButton29.TabIndex = 28
        Me.ShadowButton29.TabStop = False
        Me.ShadowButton29.Text = "Shadow"
        Me.ShadowButton29.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton30
        '
        Me.ShadowButton30.FaceColor = System.Drawing.Color.Lavender
        Me.ShadowButton30.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShadowButton30.Location = New System.Drawing.Point(336, 264)
        Me.ShadowButton30.Name = "ShadowButton30"
        Me.ShadowButton30.PressShadowDepth = 3
        Me.ShadowButton30.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Lightning
        Me.ShadowButton30.Size = New System.Drawing.Size(75, 32)
        Me.ShadowButton30.TabIndex = 27
        Me.ShadowButton30.TabStop = False
        Me.ShadowButton30.Text = "Shadow"
        Me.ShadowButton30.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton31
        '
        Me.ShadowButton31.FaceColor = System.Drawing.Color.Lavender
        Me.ShadowButton31.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShadowButton31.Location = New System.Drawing.Point(256, 264)
        Me.ShadowButton31.Name = "ShadowButton31"
        Me.ShadowButton31.PressShadowDepth = 3
        Me.ShadowButton31.Size = New System.Drawing.Size(75, 32)
        Me.ShadowButton31.TabIndex = 26
        Me.ShadowButton31.TabStop = False
        Me.ShadowButton31.Text = "Shadow"
        Me.ShadowButton31.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton32
        '
        Me.ShadowButton32.FaceColor = System.Drawing.Color.Lavender
        Me.ShadowButton32.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShadowButton32.Location = New System.Drawing.Point(336, 224)
        Me.ShadowButton32.Name = "ShadowButton32"
        Me.ShadowButton32.PressShadowDepth = 3
        Me.ShadowButton32.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Rectangle
        Me.ShadowButton32.Size = New System.Drawing.Size(75, 32)
        Me.ShadowButton32.TabIndex = 25
        Me.ShadowButton32.TabStop = False
        Me.ShadowButton32.Text = "Shadow"
        Me.ShadowButton32.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton26
        '
        Me.ShadowButton26.ImageIndex = 3
        Me.ShadowButton26.ImageList = Me.ImageList1
        Me.ShadowButton26.Location = New System.Drawing.Point(240, 176)
        Me.ShadowButton26.Name = "ShadowButton26"
        Me.ShadowButton26.PressShadowDepth = 3
        Me.ShadowButton26.ShadowColor = System.Drawing.SystemColors.Control
        Me.ShadowButton26.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RoundRectangle
        Me.ShadowButton26.Size = New System.Drawing.Size(88, 24)
        Me.ShadowButton26.TabIndex = 24
        Me.ShadowButton26.TabStop = False
        Me.ShadowButton26.Text = "Cancel"
        Me.ShadowButton26.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(False, False, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton24
        '
        Me.ShadowButton24.Location = New System.Drawing.Point(16, 264)
        Me.ShadowButton24.Name = "ShadowButton24"
        Me.ShadowButton24.PressShadowDepth = 3
        Me.ShadowButton24.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Donut
        Me.ShadowButton24.Size = New System.Drawing.Size(75, 32)
        Me.ShadowButton24.TabIndex = 23
        Me.ShadowButton24.TabStop = False
        Me.ShadowButton24.Text = "Shadow"
        Me.ShadowButton24.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton23
        '
        Me.ShadowButton23.Location = New System.Drawing.Point(112, 96)
        Me.ShadowButton23.Name = "ShadowButton23"
        Me.ShadowButton23.PressedColor = System.Drawing.Color.Aquamarine
        Me.ShadowButton23.PressShadowDepth = 3
        Me.ShadowButton23.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Prism
        Me.ShadowButton23.Size = New System.Drawing.Size(75, 32)
        Me.ShadowButton23.TabIndex = 22
        Me.ShadowButton23.TabStop = False
        Me.ShadowButton23.Text = "Shadow"
        Me.ShadowButton23.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton22
        '
        Me.ShadowButton22.Location = New System.Drawing.Point(368, 160)
        Me.ShadowButton22.Name = "ShadowButton22"
        Me.ShadowButton22.PressShadowDepth = 3
        Me.ShadowButton22.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Octogon2
        Me.ShadowButton22.Size = New System.Drawing.Size(72, 48)
        Me.ShadowButton22.TabIndex = 21
        Me.ShadowButton22.TabStop = False
        Me.ShadowButton22.Text = "Shadow"
        Me.ShadowButton22.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton21
        '
        Me.ShadowButton21.Location = New System.Drawing.Point(368, 104)
        Me.ShadowButton21.Name = "ShadowButton21"
        Me.ShadowButton21.PressShadowDepth = 3
        Me.ShadowButton21.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Octogon
        Me.ShadowButton21.Size = New System.Drawing.Size(72, 48)
        Me.ShadowButton21.TabIndex = 20
        Me.ShadowButton21.TabStop = False
        Me.ShadowButton21.Text = "Shadow"
        Me.ShadowButton21.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton20
        '
        Me.ShadowButton20.Location = New System.Drawing.Point(104, 264)
        Me.ShadowButton20.Name = "ShadowButton20"
        Me.ShadowButton20.PressShadowDepth = 3
        Me.ShadowButton20.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Weel
        Me.ShadowButton20.Size = New System.Drawing.Size(75, 32)
        Me.ShadowButton20.TabIndex = 19
        Me.ShadowButton20.TabStop = False
        Me.ShadowButton20.Text = "Shadow"
        Me.ShadowButton20.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton19
        '
        Me.ShadowButton19.FaceColor = System.Drawing.Color.MediumSeaGreen
        Me.ShadowButton19.HighlightColor = System.Drawing.Color.Lime
        Me.ShadowButton19.Location = New System.Drawing.Point(368, 56)
        Me.ShadowButton19.Name = "ShadowButton19"
        Me.ShadowButton19.PressedColor = System.Drawing.Color.DarkGreen
        Me.ShadowButton19.PressShadowDepth = 3
        Me.ShadowButton19.ShadowHighlightColor = System.Drawing.Color.DarkGreen
        Me.ShadowButton19.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Star4
        Me.ShadowButton19.Size = New System.Drawing.Size(32, 32)
        Me.ShadowButton19.TabIndex = 18
        Me.ShadowButton19.TabStop = False
        Me.ShadowButton19.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton18
        '
        Me.ShadowButton18.BorderColor = System.Drawing.Color.Firebrick
        Me.ShadowButton18.BorderHighlightColor = System.Drawing.Color.Pink
        Me.ShadowButton18.FaceColor = System.Drawing.Color.LightCoral
        Me.ShadowButton18.HighlightColor = System.Drawing.Color.Red
        Me.ShadowButton18.Location = New System.Drawing.Point(416, 16)
        Me.ShadowButton18.Name = "ShadowButton18"
        Me.ShadowButton18.PressedColor = System.Drawing.Color.MediumVioletRed
        Me.ShadowButton18.PressShadowDepth = 3
        Me.ShadowButton18.ShadowHighlightColor = System.Drawing.Color.Firebrick
        Me.ShadowButton18.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Heart
        Me.ShadowButton18.Size = New System.Drawing.Size(32, 32)
        Me.ShadowButton18.TabIndex = 17
        Me.ShadowButton18.TabStop = False
        Me.ShadowButton18.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton17
        '
        Me.ShadowButton17.BorderColor = System.Drawing.Color.Firebrick
        Me.ShadowButton17.BorderHighlightColor = System.Drawing.Color.Pink
        Me.ShadowButton17.FaceColor = System.Drawing.Color.LightCoral
        Me.ShadowButton17.HighlightColor = System.Drawing.Color.Red
        Me.ShadowButton17.Location = New System.Drawing.Point(416, 56)
        Me.ShadowButton17.Name = "ShadowButton17"
        Me.ShadowButton17.PressedColor = System.Drawing.Color.MediumVioletRed
        Me.ShadowButton17.PressShadowDepth = 3
        Me.ShadowButton17.ShadowHighlightColor = System.Drawing.Color.Firebrick
        Me.ShadowButton17.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Pin
        Me.ShadowButton17.Size = New System.Drawing.Size(32, 32)
        Me.ShadowButton17.TabIndex = 16
        Me.ShadowButton17.TabStop = False
        Me.ShadowButton17.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton15
        '
        Me.ShadowButton15.FaceColor = System.Drawing.Color.MediumSeaGreen
        Me.ShadowButton15.HighlightColor = System.Drawing.Color.Lime
        Me.ShadowButton15.Location = New System.Drawing.Point(368, 16)
        Me.ShadowButton15.Name = "ShadowButton15"
        Me.ShadowButton15.PressedColor = System.Drawing.Color.DarkGreen
        Me.ShadowButton15.PressShadowDepth = 3
        Me.ShadowButton15.ShadowHighlightColor = System.Drawing.Color.DarkGreen
        Me.ShadowButton15.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Star5
        Me.ShadowButton15.Size = New System.Drawing.Size(32, 32)
        Me.ShadowButton15.TabIndex = 14
        Me.ShadowButton15.TabStop = False
        Me.ShadowButton15.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton14
        '
        Me.ShadowButton14.ImageIndex = 14
        Me.ShadowButton14.ImageList = Me.ImageList1
        Me.ShadowButton14.Location = New System.Drawing.Point(8, 136)
        Me.ShadowButton14.Name = "ShadowButton14"
        Me.ShadowButton14.PressedColor = System.Drawing.Color.Aquamarine
        Me.ShadowButton14.PressShadowDepth = 3
        Me.ShadowButton14.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RoundRectangle
        Me.ShadowButton14.Size = New System.Drawing.Size(96, 32)
        Me.ShadowButton14.TabIndex = 13
        Me.ShadowButton14.TabStop = False
        Me.ShadowButton14.Text = "OK"
        Me.ShadowButton14.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton13
        '
        Me.ShadowButton13.ImageIndex = 14
        Me.ShadowButton13.ImageList = Me.ImageList1
        Me.ShadowButton13.Location = New System.Drawing.Point(8, 216)
        Me.ShadowButton13.Name = "ShadowButton13"
        Me.ShadowButton13.PressShadowDepth = 3
        Me.ShadowButton13.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Lens
        Me.ShadowButton13.Size = New System.Drawing.Size(96, 32)
        Me.ShadowButton13.TabIndex = 12
        Me.ShadowButton13.TabStop = False
        Me.ShadowButton13.Text = "OK"
        Me.ShadowButton13.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton12
        '
        Me.ShadowButton12.ImageIndex = 14
        Me.ShadowButton12.ImageList = Me.ImageList1
        Me.ShadowButton12.Location = New System.Drawing.Point(152, 176)
        Me.ShadowButton12.Name = "ShadowButton12"
        Me.ShadowButton12.PressShadowDepth = 3
        Me.ShadowButton12.ShadowColor = System.Drawing.SystemColors.Control
        Me.ShadowButton12.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RoundRectangle
        Me.ShadowButton12.Size = New System.Drawing.Size(88, 24)
        Me.ShadowButton12.TabIndex = 11
        Me.ShadowButton12.TabStop = False
        Me.ShadowButton12.Text = "OK"
        Me.ShadowButton12.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(False, False, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton11
        '
        Me.ShadowButton11.ImageIndex = 14
        Me.ShadowButton11.ImageList = Me.ImageList1
        Me.ShadowButton11.Location = New System.Drawing.Point(120, 216)
        Me.ShadowButton11.Name = "ShadowButton11"
        Me.ShadowButton11.PressShadowDepth = 3
        Me.ShadowButton11.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Lightning
        Me.ShadowButton11.Size = New System.Drawing.Size(96, 32)
        Me.ShadowButton11.TabIndex = 10
        Me.ShadowButton11.TabStop = False
        Me.ShadowButton11.Text = "OK"
        Me.ShadowButton11.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton10
        '
        Me.ShadowButton10.ImageIndex = 14
        Me.ShadowButton10.ImageList = Me.ImageList1
        Me.ShadowButton10.Location = New System.Drawing.Point(8, 176)
        Me.ShadowButton10.Name = "ShadowButton10"
        Me.ShadowButton10.PressedColor = System.Drawing.Color.Aquamarine
        Me.ShadowButton10.PressShadowDepth = 3
        Me.ShadowButton10.Size = New System.Drawing.Size(96, 32)
        Me.ShadowButton10.TabIndex = 9
        Me.ShadowButton10.TabStop = False
        Me.ShadowButton10.Text = "OK"
        Me.ShadowButton10.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton9
        '
        Me.ShadowButton9.Location = New System.Drawing.Point(88, 16)
        Me.ShadowButton9.Name = "ShadowButton9"
        Me.ShadowButton9.PressedColor = System.Drawing.Color.Aquamarine
        Me.ShadowButton9.PressShadowDepth = 3
        Me.ShadowButton9.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Lens
        Me.ShadowButton9.Size = New System.Drawing.Size(75, 32)
        Me.ShadowButton9.TabIndex = 8
        Me.ShadowButton9.TabStop = False
        Me.ShadowButton9.Text = "Shadow"
        Me.ShadowButton9.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton8
        '
        Me.ShadowButton8.Location = New System.Drawing.Point(88, 56)
        Me.ShadowButton8.Name = "ShadowButton8"
        Me.ShadowButton8.PressedColor = System.Drawing.Color.Aquamarine
        Me.ShadowButton8.PressShadowDepth = 3
        Me.ShadowButton8.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Lightning
        Me.ShadowButton8.Size = New System.Drawing.Size(75, 32)
        Me.ShadowButton8.TabIndex = 7
        Me.ShadowButton8.TabStop = False
        Me.ShadowButton8.Text = "Shadow"
        Me.ShadowButton8.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton7
        '
        Me.ShadowButton7.Location = New System.Drawing.Point(200, 16)
        Me.ShadowButton7.Name = "ShadowButton7"
        Me.ShadowButton7.PressShadowDepth = 3
        Me.ShadowButton7.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Hexogon
        Me.ShadowButton7.Size = New System.Drawing.Size(75, 48)
        Me.ShadowButton7.TabIndex = 6
        Me.ShadowButton7.TabStop = False
        Me.ShadowButton7.Text = "Shadow"
        Me.ShadowButton7.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton6
        '
        Me.ShadowButton6.Location = New System.Drawing.Point(280, 16)
        Me.ShadowButton6.Name = "ShadowButton6"
        Me.ShadowButton6.PressShadowDepth = 3
        Me.ShadowButton6.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Hexogon2
        Me.ShadowButton6.Size = New System.Drawing.Size(75, 48)
        Me.ShadowButton6.TabIndex = 5
        Me.ShadowButton6.TabStop = False
        Me.ShadowButton6.Text = "Shadow"
        Me.ShadowButton6.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton5
        '
        Me.ShadowButton5.Location = New System.Drawing.Point(216, 72)
        Me.ShadowButton5.Name = "ShadowButton5"
        Me.ShadowButton5.PressShadowDepth = 3
        Me.ShadowButton5.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Star6
        Me.ShadowButton5.Size = New System.Drawing.Size(136, 40)
        Me.ShadowButton5.TabIndex = 4
        Me.ShadowButton5.TabStop = False
        Me.ShadowButton5.Text = "Shadow"
        Me.ShadowButton5.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton4
        '
        Me.ShadowButton4.Location = New System.Drawing.Point(216, 112)
        Me.ShadowButton4.Name = "ShadowButton4"
        Me.ShadowButton4.PressShadowDepth = 3
        Me.ShadowButton4.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RoundTriangle
        Me.ShadowButton4.Size = New System.Drawing.Size(136, 40)
        Me.ShadowButton4.TabIndex = 3
        Me.ShadowButton4.TabStop = False
        Me.ShadowButton4.Text = "Shadow"
        Me.ShadowButton4.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton3
        '
        Me.ShadowButton3.ImageIndex = 14
        Me.ShadowButton3.ImageList = Me.ImageList1
        Me.ShadowButton3.Location = New System.Drawing.Point(8, 96)
        Me.ShadowButton3.Name = "ShadowButton3"
        Me.ShadowButton3.PressedColor = System.Drawing.Color.Aquamarine
        Me.ShadowButton3.PressShadowDepth = 3
        Me.ShadowButton3.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Rectangle
        Me.ShadowButton3.Size = New System.Drawing.Size(96, 32)
        Me.ShadowButton3.TabIndex = 2
        Me.ShadowButton3.TabStop = False
        Me.ShadowButton3.Text = "OK"
        Me.ShadowButton3.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton2
        '
        Me.ShadowButton2.Location = New System.Drawing.Point(8, 56)
        Me.ShadowButton2.Name = "ShadowButton2"
        Me.ShadowButton2.PressedColor = System.Drawing.Color.Aquamarine
        Me.ShadowButton2.PressShadowDepth = 3
        Me.ShadowButton2.Size = New System.Drawing.Size(75, 32)
        Me.ShadowButton2.TabIndex = 1
        Me.ShadowButton2.TabStop = False
        Me.ShadowButton2.Text = "Shadow"
        Me.ShadowButton2.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton1
        '
        Me.ShadowButton1.Location = New System.Drawing.Point(8, 16)
        Me.ShadowButton1.Name = "ShadowButton1"
        Me.ShadowButton1.PressedColor = System.Drawing.Color.Aquamarine
        Me.ShadowButton1.PressShadowDepth = 3
        Me.ShadowButton1.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Rectangle
        Me.ShadowButton1.Size = New System.Drawing.Size(75, 32)
        Me.ShadowButton1.TabIndex = 0
        Me.ShadowButton1.TabStop = False
        Me.ShadowButton1.Text = "Shadow"
        Me.ShadowButton1.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'TabPage7
        '
        Me.TabPage7.Controls.AddRange(New System.Windows.Forms.Control() {Me.MagneticGroupBox7, Me.MagneticGroupBox6, Me.MagneticGroupBox5, Me.MagneticGroupBox4, Me.MagneticGroupBox3, Me.MagneticGroupBox2})
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(568, 347)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "RadioButtons"
        '
        'MagneticGroupBox7
        '
        Me.MagneticGroupBox7.AllowCollapse = False
        Me.MagneticGroupBox7.BevelStyle = JalveVex.Windows.Forms.Magnetic.BevelStyles.Box
        Me.MagneticGroupBox7.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton20, Me.RadioButton21, Me.RadioButton22})
        Me.MagneticGroupBox7.DoubleLine = False
        Me.MagneticGroupBox7.ExpandSize = New System.Drawing.Size(128, 104)
        Me.MagneticGroupBox7.Location = New System.Drawing.Point(280, 128)
        Me.MagneticGroupBox7.Name = "MagneticGroupBox7"
        Me.MagneticGroupBox7.Size = New System.Drawing.Size(128, 104)
        Me.MagneticGroupBox7.TabIndex = 5
        Me.MagneticGroupBox7.Text = "Magnetic Group"
        '
        'RadioButton20
        '
        Me.RadioButton20.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.Switch
        Me.RadioButton20.ButtonStyle = JalveVex.Windows.Forms.Magnetic.RadioButtonStyle.Diamond
        Me.RadioButton20.Location = New System.Drawing.Point(8, 72)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.PinColor = System.Drawing.Color.PaleGoldenrod
        Me.RadioButton20.PinShape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Star4
        Me.RadioButton20.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Star4
        Me.RadioButton20.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton20.TabIndex = 2
        Me.RadioButton20.Text = "Case 3"
        Me.RadioButton20.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'RadioButton21
        '
        Me.RadioButton21.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.Switch
        Me.RadioButton21.ButtonStyle = JalveVex.Windows.Forms.Magnetic.RadioButtonStyle.Diamond
        Me.RadioButton21.Location = New System.Drawing.Point(8, 48)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.PinColor = System.Drawing.Color.PaleGoldenrod
        Me.RadioButton21.PinShape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Star4
        Me.RadioButton21.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Star4
        Me.RadioButton21.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton21.TabIndex = 1
        Me.RadioButton21.Text = "Case 2"
        Me.RadioButton21.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'RadioButton22
        '
        Me.RadioButton22.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.Switch
        Me.RadioButton22.ButtonStyle = JalveVex.Windows.Forms.Magnetic.RadioButtonStyle.Diamond
        Me.RadioButton22.Checked = True
        Me.RadioButton22.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.PinColor = System.Drawing.Color.PaleGoldenrod
        Me.RadioButton22.PinShape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Star4
        Me.RadioButton22.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Star4
        Me.RadioButton22.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton22.TabIndex = 0
        Me.RadioButton22.Text = "Case 1"
        Me.RadioButton22.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'MagneticGroupBox6
        '
        Me.MagneticGroupBox6.BevelStyle = JalveVex.Windows.Forms.Magnetic.BevelStyles.Flat
        Me.MagneticGroupBox6.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton17, Me.RadioButton18, Me.RadioButton19})
        Me.MagneticGroupBox6.DoubleLine = False
        Me.MagneticGroupBox6.ExpandSize = New System.Drawing.Size(128, 104)
        Me.MagneticGroupBox6.Location = New System.Drawing.Point(144, 128)
        Me.MagneticGroupBox6.Name = "MagneticGroupBox6"
        Me.MagneticGroupBox6.Size = New System.Drawing.Size(128, 104)
        Me.MagneticGroupBox6.TabIndex = 4
        Me.MagneticGroupBox6.Text = "Magnetic Group"
        '
        'RadioButton17
        '
        Me.RadioButton17.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.Switch
        Me.RadioButton17.ButtonStyle = JalveVex.Windows.Forms.Magnetic.RadioButtonStyle.Diamond
        Me.RadioButton17.Location = New System.Drawing.Point(8, 72)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.PinColor = System.Drawing.Color.LawnGreen
        Me.RadioButton17.PinShape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Pin
        Me.RadioButton17.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Pin
        Me.RadioButton17.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton17.TabIndex = 2
        Me.RadioButton17.Text = "Case 3"
        Me.RadioButton17.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, False, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'RadioButton18
        '
        Me.RadioButton18.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.Switch
        Me.RadioButton18.ButtonStyle = JalveVex.Windows.Forms.Magnetic.RadioButtonStyle.Diamond
        Me.RadioButton18.Location = New System.Drawing.Point(8, 48)
        Me.RadioButton18.Name = "RadioButton18"

    End Sub

#End Region
End Class
