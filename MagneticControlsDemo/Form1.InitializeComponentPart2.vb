Imports JalveVex.Windows.Forms.Magnetic



Partial Public Class Form1 : Inherits System.Windows.Forms.Form
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'TabPage4
        '
        Me.TabPage4.Size = New System.Drawing.Size(568, 347)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "3D Buttons"
        '
        'Push3DButton16
        '
        Me.Push3DButton16.ImageIndex = 3
        Me.Push3DButton16.ImageList = Me.ImageList1
        Me.Push3DButton16.Location = New System.Drawing.Point(80, 296)
        Me.Push3DButton16.Name = "Push3DButton16"
        Me.Push3DButton16.PushDepth = 2
        Me.Push3DButton16.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Rectangle
        Me.Push3DButton16.Size = New System.Drawing.Size(72, 24)
        Me.Push3DButton16.TabIndex = 12
        Me.Push3DButton16.Text = "Cancel"
        Me.Push3DButton16.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Push3DButton15
        '
        Me.Push3DButton15.ImageIndex = 14
        Me.Push3DButton15.ImageList = Me.ImageList1
        Me.Push3DButton15.Location = New System.Drawing.Point(8, 296)
        Me.Push3DButton15.Name = "Push3DButton15"
        Me.Push3DButton15.PushDepth = 2
        Me.Push3DButton15.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Rectangle
        Me.Push3DButton15.Size = New System.Drawing.Size(72, 24)
        Me.Push3DButton15.TabIndex = 11
        Me.Push3DButton15.Text = "OK"
        Me.Push3DButton15.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Round3DButton23
        '
        Me.Round3DButton23.BorderWidth = 3
        Me.Round3DButton23.ImageIndex = 12
        Me.Round3DButton23.ImageList = Me.ImageList1
        Me.Round3DButton23.Location = New System.Drawing.Point(392, 312)
        Me.Round3DButton23.Name = "Round3DButton23"
        Me.Round3DButton23.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Star4
        Me.Round3DButton23.Size = New System.Drawing.Size(88, 24)
        Me.Round3DButton23.TabIndex = 10
        Me.Round3DButton23.Text = "Finish"
        Me.Round3DButton23.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Round3DButton21
        '
        Me.Round3DButton21.BorderWidth = 3
        Me.Round3DButton21.ImageIndex = 18
        Me.Round3DButton21.ImageList = Me.ImageList1
        Me.Round3DButton21.Location = New System.Drawing.Point(288, 312)
        Me.Round3DButton21.Name = "Round3DButton21"
        Me.Round3DButton21.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.ArrowLeft
        Me.Round3DButton21.Size = New System.Drawing.Size(88, 24)
        Me.Round3DButton21.TabIndex = 9
        Me.Round3DButton21.Text = "Next"
        Me.Round3DButton21.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Round3DButton22
        '
        Me.Round3DButton22.BorderWidth = 3
        Me.Round3DButton22.ImageIndex = 12
        Me.Round3DButton22.ImageList = Me.ImageList1
        Me.Round3DButton22.Location = New System.Drawing.Point(200, 312)
        Me.Round3DButton22.Name = "Round3DButton22"
        Me.Round3DButton22.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.ArrowRight
        Me.Round3DButton22.Size = New System.Drawing.Size(88, 24)
        Me.Round3DButton22.TabIndex = 8
        Me.Round3DButton22.Text = "Previous"
        Me.Round3DButton22.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Round3DButton19
        '
        Me.Round3DButton19.BorderWidth = 0
        Me.Round3DButton19.ImageIndex = 3
        Me.Round3DButton19.ImageList = Me.ImageList1
        Me.Round3DButton19.Location = New System.Drawing.Point(80, 264)
        Me.Round3DButton19.Name = "Round3DButton19"
        Me.Round3DButton19.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Rectangle
        Me.Round3DButton19.Size = New System.Drawing.Size(72, 24)
        Me.Round3DButton19.TabIndex = 7
        Me.Round3DButton19.Text = "Cancel"
        Me.Round3DButton19.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Round3DButton20
        '
        Me.Round3DButton20.BorderWidth = 0
        Me.Round3DButton20.ImageIndex = 14
        Me.Round3DButton20.ImageList = Me.ImageList1
        Me.Round3DButton20.Location = New System.Drawing.Point(8, 264)
        Me.Round3DButton20.Name = "Round3DButton20"
        Me.Round3DButton20.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Rectangle
        Me.Round3DButton20.Size = New System.Drawing.Size(72, 24)
        Me.Round3DButton20.TabIndex = 6
        Me.Round3DButton20.Text = "Ok"
        Me.Round3DButton20.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Round3DButton14
        '
        Me.Round3DButton14.ImageIndex = 3
        Me.Round3DButton14.ImageList = Me.ImageList1
        Me.Round3DButton14.Location = New System.Drawing.Point(384, 264)
        Me.Round3DButton14.Name = "Round3DButton14"
        Me.Round3DButton14.Size = New System.Drawing.Size(88, 32)
        Me.Round3DButton14.TabIndex = 5
        Me.Round3DButton14.Text = "Cancel"
        Me.Round3DButton14.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Round3DButton13
        '
        Me.Round3DButton13.ImageIndex = 14
        Me.Round3DButton13.ImageList = Me.ImageList1
        Me.Round3DButton13.Location = New System.Drawing.Point(296, 264)
        Me.Round3DButton13.Name = "Round3DButton13"
        Me.Round3DButton13.Size = New System.Drawing.Size(88, 32)
        Me.Round3DButton13.TabIndex = 4
        Me.Round3DButton13.Text = "Ok"
        Me.Round3DButton13.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'MagneticPanel13
        '
        Me.MagneticPanel13.Controls.AddRange(New System.Windows.Forms.Control() {Me.Round3DButton12, Me.Round3DButton11, Me.Round3DButton10, Me.Round3DButton9})
        Me.MagneticPanel13.ExpandSize = New System.Drawing.Size(224, 120)
        Me.MagneticPanel13.Location = New System.Drawing.Point(8, 136)
        Me.MagneticPanel13.Name = "MagneticPanel13"
        Me.MagneticPanel13.Size = New System.Drawing.Size(224, 120)
        Me.MagneticPanel13.TabIndex = 2
        Me.MagneticPanel13.Text = "3D Round Magnetic"
        '
        'Round3DButton12
        '
        Me.Round3DButton12.Location = New System.Drawing.Point(168, 72)
        Me.Round3DButton12.Name = "Round3DButton12"
        Me.Round3DButton12.Size = New System.Drawing.Size(40, 40)
        Me.Round3DButton12.TabIndex = 3
        Me.Round3DButton12.Text = "3D"
        Me.Round3DButton12.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Round3DButton11
        '
        Me.Round3DButton11.Location = New System.Drawing.Point(96, 56)
        Me.Round3DButton11.Name = "Round3DButton11"
        Me.Round3DButton11.Size = New System.Drawing.Size(40, 56)
        Me.Round3DButton11.TabIndex = 2
        Me.Round3DButton11.Text = "3D"
        Me.Round3DButton11.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Round3DButton10
        '
        Me.Round3DButton10.Location = New System.Drawing.Point(136, 24)
        Me.Round3DButton10.Name = "Round3DButton10"
        Me.Round3DButton10.Size = New System.Drawing.Size(80, 32)
        Me.Round3DButton10.TabIndex = 1
        Me.Round3DButton10.Text = "3D"
        Me.Round3DButton10.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Round3DButton9
        '
        Me.Round3DButton9.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Round3DButton9.ForeColor = System.Drawing.Color.DarkCyan
        Me.Round3DButton9.Location = New System.Drawing.Point(8, 24)
        Me.Round3DButton9.Name = "Round3DButton9"
        Me.Round3DButton9.Size = New System.Drawing.Size(88, 88)
        Me.Round3DButton9.TabIndex = 0
        Me.Round3DButton9.Text = "3D"
        Me.Round3DButton9.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'MagneticPanel12
        '
        Me.MagneticPanel12.CaptionEndColor = System.Drawing.Color.GhostWhite
        Me.MagneticPanel12.CaptionStartColor = System.Drawing.Color.DodgerBlue
        Me.MagneticPanel12.Controls.AddRange(New System.Windows.Forms.Control() {Me.Push3DButton8, Me.Push3DButton7, Me.Push3DButton6, Me.Push3DButton5, Me.Push3DButton4, Me.Push3DButton3, Me.Push3DButton2, Me.Push3DButton1})
        Me.MagneticPanel12.ExpandSize = New System.Drawing.Size(464, 56)
        Me.MagneticPanel12.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.MagneticPanel12.Location = New System.Drawing.Point(8, 72)
        Me.MagneticPanel12.Marker = JalveVex.Windows.Forms.Magnetic.PanelMarkerStyle.Center
        Me.MagneticPanel12.Name = "MagneticPanel12"
        Me.MagneticPanel12.Size = New System.Drawing.Size(464, 56)
        Me.MagneticPanel12.TabIndex = 1
        Me.MagneticPanel12.Text = "Push Magnetic"
        '
        'Push3DButton8
        '
        Me.Push3DButton8.FlatStyle = JalveVex.Windows.Forms.Magnetic.FlatStyle3D.NoBorder
        Me.Push3DButton8.ImageIndex = 16
        Me.Push3DButton8.Location = New System.Drawing.Point(280, 16)
        Me.Push3DButton8.Name = "Push3DButton8"
        Me.Push3DButton8.PushDepth = 3
        Me.Push3DButton8.Size = New System.Drawing.Size(32, 32)
        Me.Push3DButton8.TabIndex = 11
        Me.Push3DButton8.TabStop = False
        Me.Push3DButton8.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Push3DButton7
        '
        Me.Push3DButton7.FlatStyle = JalveVex.Windows.Forms.Magnetic.FlatStyle3D.NoBorder
        Me.Push3DButton7.ImageIndex = 6
        Me.Push3DButton7.ImageList = Me.ImageList1
        Me.Push3DButton7.Location = New System.Drawing.Point(192, 16)
        Me.Push3DButton7.Name = "Push3DButton7"
        Me.Push3DButton7.PushDepth = 3
        Me.Push3DButton7.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Star6
        Me.Push3DButton7.Size = New System.Drawing.Size(32, 32)
        Me.Push3DButton7.TabIndex = 10
        Me.Push3DButton7.TabStop = False
        Me.Push3DButton7.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Push3DButton6
        '
        Me.Push3DButton6.ImageIndex = 11
        Me.Push3DButton6.ImageList = Me.ImageList1
        Me.Push3DButton6.Location = New System.Drawing.Point(248, 16)
        Me.Push3DButton6.Name = "Push3DButton6"
        Me.Push3DButton6.PushDepth = 3
        Me.Push3DButton6.Size = New System.Drawing.Size(32, 32)
        Me.Push3DButton6.TabIndex = 9
        Me.Push3DButton6.TabStop = False
        Me.Push3DButton6.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Push3DButton5
        '
        Me.Push3DButton5.FlatStyle = JalveVex.Windows.Forms.Magnetic.FlatStyle3D.NoBorder
        Me.Push3DButton5.ImageIndex = 23
        Me.Push3DButton5.ImageList = Me.ImageList1
        Me.Push3DButton5.Location = New System.Drawing.Point(160, 16)
        Me.Push3DButton5.Name = "Push3DButton5"
        Me.Push3DButton5.PushDepth = 3
        Me.Push3DButton5.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Star5
        Me.Push3DButton5.Size = New System.Drawing.Size(32, 32)
        Me.Push3DButton5.TabIndex = 8
        Me.Push3DButton5.TabStop = False
        Me.Push3DButton5.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Push3DButton4
        '
        Me.Push3DButton4.FlatStyle = JalveVex.Windows.Forms.Magnetic.FlatStyle3D.NoBorder
        Me.Push3DButton4.ImageIndex = 18
        Me.Push3DButton4.ImageList = Me.ImageList1
        Me.Push3DButton4.Location = New System.Drawing.Point(120, 16)
        Me.Push3DButton4.Name = "Push3DButton4"
        Me.Push3DButton4.PushDepth = 3
        Me.Push3DButton4.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.ArrowLeft
        Me.Push3DButton4.Size = New System.Drawing.Size(32, 32)
        Me.Push3DButton4.TabIndex = 7
        Me.Push3DButton4.TabStop = False
        Me.Push3DButton4.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Push3DButton3
        '
        Me.Push3DButton3.ImageIndex = 22
        Me.Push3DButton3.ImageList = Me.ImageList1
        Me.Push3DButton3.Location = New System.Drawing.Point(40, 16)
        Me.Push3DButton3.Name = "Push3DButton3"
        Me.Push3DButton3.PushDepth = 3
        Me.Push3DButton3.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Rectangle
        Me.Push3DButton3.Size = New System.Drawing.Size(32, 32)
        Me.Push3DButton3.TabIndex = 6
        Me.Push3DButton3.TabStop = False
        Me.Push3DButton3.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Push3DButton2
        '
        Me.Push3DButton2.FlatStyle = JalveVex.Windows.Forms.Magnetic.FlatStyle3D.NoBorder
        Me.Push3DButton2.ImageIndex = 12
        Me.Push3DButton2.ImageList = Me.ImageList1
        Me.Push3DButton2.Location = New System.Drawing.Point(88, 16)
        Me.Push3DButton2.Name = "Push3DButton2"
        Me.Push3DButton2.PushDepth = 3
        Me.Push3DButton2.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.ArrowRight
        Me.Push3DButton2.Size = New System.Drawing.Size(32, 32)
        Me.Push3DButton2.TabIndex = 5
        Me.Push3DButton2.TabStop = False
        Me.Push3DButton2.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Push3DButton1
        '
        Me.Push3DButton1.ImageIndex = 21
        Me.Push3DButton1.ImageList = Me.ImageList1
        Me.Push3DButton1.Location = New System.Drawing.Point(8, 16)
        Me.Push3DButton1.Name = "Push3DButton1"
        Me.Push3DButton1.PushDepth = 3
        Me.Push3DButton1.Size = New System.Drawing.Size(32, 32)
        Me.Push3DButton1.TabIndex = 4
        Me.Push3DButton1.TabStop = False
        Me.Push3DButton1.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'MagneticPanel11
        '
        Me.MagneticPanel11.CaptionEndColor = System.Drawing.Color.GhostWhite
        Me.MagneticPanel11.CaptionStartColor = System.Drawing.Color.DodgerBlue
        Me.MagneticPanel11.Controls.AddRange(New System.Windows.Forms.Control() {Me.Round3DButton8, Me.Round3DButton7, Me.Round3DButton6, Me.Round3DButton5, Me.Round3DButton4, Me.Round3DButton3, Me.Round3DButton2, Me.Round3DButton1})
        Me.MagneticPanel11.ExpandSize = New System.Drawing.Size(464, 56)
        Me.MagneticPanel11.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.MagneticPanel11.Location = New System.Drawing.Point(8, 8)
        Me.MagneticPanel11.Marker = JalveVex.Windows.Forms.Magnetic.PanelMarkerStyle.Center
        Me.MagneticPanel11.Name = "MagneticPanel11"
        Me.MagneticPanel11.Size = New System.Drawing.Size(464, 56)
        Me.MagneticPanel11.TabIndex = 0
        Me.MagneticPanel11.Text = "3D Round Magnetic"
        '
        'Round3DButton8
        '
        Me.Round3DButton8.BorderWidth = 3
        Me.Round3DButton8.FlatStyle = JalveVex.Windows.Forms.Magnetic.FlatStyle3D.NoBorder
        Me.Round3DButton8.ImageIndex = 8
        Me.Round3DButton8.ImageList = Me.ImageList1
        Me.Round3DButton8.Location = New System.Drawing.Point(264, 16)
        Me.Round3DButton8.Name = "Round3DButton8"
        Me.Round3DButton8.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Ellipse
        Me.Round3DButton8.Size = New System.Drawing.Size(32, 32)
        Me.Round3DButton8.TabIndex = 11
        Me.Round3DButton8.TabStop = False
        Me.Round3DButton8.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Round3DButton7
        '
        Me.Round3DButton7.BorderWidth = 3
        Me.Round3DButton7.FlatStyle = JalveVex.Windows.Forms.Magnetic.FlatStyle3D.NoBorder
        Me.Round3DButton7.ImageIndex = 5
        Me.Round3DButton7.ImageList = Me.ImageList1
        Me.Round3DButton7.Location = New System.Drawing.Point(232, 16)
        Me.Round3DButton7.Name = "Round3DButton7"
        Me.Round3DButton7.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Rectangle
        Me.Round3DButton7.Size = New System.Drawing.Size(32, 32)
        Me.Round3DButton7.TabIndex = 10
        Me.Round3DButton7.TabStop = False
        Me.Round3DButton7.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Round3DButton6
        '
        Me.Round3DButton6.BorderWidth = 3
        Me.Round3DButton6.ImageIndex = 15
        Me.Round3DButton6.ImageList = Me.ImageList1
        Me.Round3DButton6.Location = New System.Drawing.Point(152, 16)
        Me.Round3DButton6.Name = "Round3DButton6"
        Me.Round3DButton6.Size = New System.Drawing.Size(32, 32)
        Me.Round3DButton6.TabIndex = 9
        Me.Round3DButton6.TabStop = False
        Me.Round3DButton6.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Round3DButton5
        '
        Me.Round3DButton5.BorderWidth = 3
        Me.Round3DButton5.FlatStyle = JalveVex.Windows.Forms.Magnetic.FlatStyle3D.NoBorder
        Me.Round3DButton5.ImageIndex = 19
        Me.Round3DButton5.ImageList = Me.ImageList1
        Me.Round3DButton5.Location = New System.Drawing.Point(200, 16)
        Me.Round3DButton5.Name = "Round3DButton5"
        Me.Round3DButton5.Size = New System.Drawing.Size(32, 32)
        Me.Round3DButton5.TabIndex = 8
        Me.Round3DButton5.TabStop = False
        Me.Round3DButton5.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Round3DButton4
        '
        Me.Round3DButton4.BorderWidth = 3
        Me.Round3DButton4.ImageIndex = 20
        Me.Round3DButton4.ImageList = Me.ImageList1
        Me.Round3DButton4.Location = New System.Drawing.Point(72, 16)
        Me.Round3DButton4.Name = "Round3DButton4"
        Me.Round3DButton4.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Ellipse
        Me.Round3DButton4.Size = New System.Drawing.Size(32, 32)
        Me.Round3DButton4.TabIndex = 7
        Me.Round3DButton4.TabStop = False
        Me.Round3DButton4.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Round3DButton3
        '
        Me.Round3DButton3.BorderWidth = 3
        Me.Round3DButton3.ImageIndex = 4
        Me.Round3DButton3.ImageList = Me.ImageList1
        Me.Round3DButton3.Location = New System.Drawing.Point(120, 16)
        Me.Round3DButton3.Name = "Round3DButton3"
        Me.Round3DButton3.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RoundRectangle
        Me.Round3DButton3.Size = New System.Drawing.Size(32, 32)
        Me.Round3DButton3.TabIndex = 6
        Me.Round3DButton3.TabStop = False
        Me.Round3DButton3.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Round3DButton2
        '
        Me.Round3DButton2.BorderWidth = 3
        Me.Round3DButton2.ImageList = Me.ImageList1
        Me.Round3DButton2.Location = New System.Drawing.Point(40, 16)
        Me.Round3DButton2.Name = "Round3DButton2"
        Me.Round3DButton2.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Rectangle
        Me.Round3DButton2.Size = New System.Drawing.Size(32, 32)
        Me.Round3DButton2.TabIndex = 5
        Me.Round3DButton2.TabStop = False
        Me.Round3DButton2.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Round3DButton1
        '
        Me.Round3DButton1.BorderWidth = 3
        Me.Round3DButton1.ImageIndex = 1
        Me.Round3DButton1.ImageList = Me.ImageList1
        Me.Round3DButton1.Location = New System.Drawing.Point(8, 16)
        Me.Round3DButton1.Name = "Round3DButton1"
        Me.Round3DButton1.Size = New System.Drawing.Size(32, 32)
        Me.Round3DButton1.TabIndex = 4
        Me.Round3DButton1.TabStop = False
        Me.Round3DButton1.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'MagneticPanel14
        '
        Me.MagneticPanel14.Controls.AddRange(New System.Windows.Forms.Control() {Me.Push3DButton13, Me.Push3DButton12, Me.Push3DButton11, Me.Push3DButton10, Me.Push3DButton9})
        Me.MagneticPanel14.ExpandSize = New System.Drawing.Size(232, 120)
        Me.MagneticPanel14.Location = New System.Drawing.Point(240, 136)
        Me.MagneticPanel14.Name = "MagneticPanel14"
        Me.MagneticPanel14.Size = New System.Drawing.Size(232, 120)
        Me.MagneticPanel14.TabIndex = 3
        Me.MagneticPanel14.Text = "Push Magnetic"
        '
        'Push3DButton13
        '
        Me.Push3DButton13.FaceColor = System.Drawing.Color.Red
        Me.Push3DButton13.HighlightColor = System.Drawing.Color.Pink
        Me.Push3DButton13.Location = New System.Drawing.Point(184, 72)
        Me.Push3DButton13.Name = "Push3DButton13"
        Me.Push3DButton13.Size = New System.Drawing.Size(40, 40)
        Me.Push3DButton13.TabIndex = 4
        Me.Push3DButton13.Text = "Push"
        Me.Push3DButton13.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Push3DButton12
        '
        Me.Push3DButton12.FaceColor = System.Drawing.Color.Yellow
        Me.Push3DButton12.HighlightColor = System.Drawing.Color.Khaki
        Me.Push3DButton12.Location = New System.Drawing.Point(144, 72)
        Me.Push3DButton12.Name = "Push3DButton12"
        Me.Push3DButton12.Size = New System.Drawing.Size(40, 40)
        Me.Push3DButton12.TabIndex = 3
        Me.Push3DButton12.Text = "Push"
        Me.Push3DButton12.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Push3DButton11
        '
        Me.Push3DButton11.FaceColor = System.Drawing.Color.Chartreuse
        Me.Push3DButton11.HighlightColor = System.Drawing.Color.PaleGreen
        Me.Push3DButton11.Location = New System.Drawing.Point(104, 72)
        Me.Push3DButton11.Name = "Push3DButton11"
        Me.Push3DButton11.Size = New System.Drawing.Size(40, 40)
        Me.Push3DButton11.TabIndex = 2
        Me.Push3DButton11.Text = "Push"
        Me.Push3DButton11.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Push3DButton10
        '
        Me.Push3DButton10.Location = New System.Drawing.Point(96, 24)
        Me.Push3DButton10.Name = "Push3DButton10"
        Me.Push3DButton10.PushDepth = 3
        Me.Push3DButton10.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RoundRectangle
        Me.Push3DButton10.Size = New System.Drawing.Size(64, 40)
        Me.Push3DButton10.TabIndex = 1
        Me.Push3DButton10.Text = "Push"
        Me.Push3DButton10.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Push3DButton9
        '
        Me.Push3DButton9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Push3DButton9.ForeColor = System.Drawing.Color.Brown
        Me.Push3DButton9.Location = New System.Drawing.Point(8, 24)
        Me.Push3DButton9.Name = "Push3DButton9"
        Me.Push3DButton9.Size = New System.Drawing.Size(88, 88)
        Me.Push3DButton9.TabIndex = 0
        Me.Push3DButton9.Text = "Push"
        Me.Push3DButton9.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'TabPage5
        '
        Me.TabPage5.Controls.AddRange(New System.Windows.Forms.Control() {Me.MagneticPanel15})
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(568, 347)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Flat Buttons"
        '
        'MagneticPanel15
        '
        Me.MagneticPanel15.Controls.AddRange(New System.Windows.Forms.Control() {Me.ShadowButton33, Me.Push3DButton17, Me.ShapeButton16, Me.ShapeButton15, Me.ShapeButton14, Me.ShapeButton13, Me.ShapeButton12, Me.ShapeButton11, Me.ShapeButton10, Me.ShapeButton9, Me.ShapeButton8, Me.ShapeButton7, Me.ShapeButton6, Me.ShapeButton5, Me.ShapeButton4, Me.ShapeButton3, Me.ShapeButton2, Me.ShapeButton1})
        Me.MagneticPanel15.ExpandSize = New System.Drawing.Size(472, 288)
        Me.MagneticPanel15.Location = New System.Drawing.Point(8, 8)
        Me.MagneticPanel15.Name = "MagneticPanel15"
        Me.MagneticPanel15.Size = New System.Drawing.Size(472, 288)
        Me.MagneticPanel15.TabIndex = 0
        Me.MagneticPanel15.Text = "MagneticPanel15"
        '
        'ShadowButton33
        '
        Me.ShadowButton33.FaceColor = System.Drawing.Color.Lavender
        Me.ShadowButton33.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShadowButton33.HighlightColor = System.Drawing.Color.SteelBlue
        Me.ShadowButton33.Location = New System.Drawing.Point(128, 192)
        Me.ShadowButton33.Name = "ShadowButton33"
        Me.ShadowButton33.PressedColor = System.Drawing.Color.Khaki
        Me.ShadowButton33.PressShadowDepth = 3
        Me.ShadowButton33.TabIndex = 17
        Me.ShadowButton33.Text = "ShadowFlat"
        Me.ShadowButton33.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Push3DButton17
        '
        Me.Push3DButton17.FaceColor = System.Drawing.Color.Lavender
        Me.Push3DButton17.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.Push3DButton17.Location = New System.Drawing.Point(16, 192)
        Me.Push3DButton17.Name = "Push3DButton17"
        Me.Push3DButton17.PressedColor = System.Drawing.Color.Khaki
        Me.Push3DButton17.TabIndex = 16
        Me.Push3DButton17.Text = "PushFlat"
        Me.Push3DButton17.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShapeButton16
        '
        Me.ShapeButton16.FaceColor = System.Drawing.Color.Lavender
        Me.ShapeButton16.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShapeButton16.ImageIndex = 14
        Me.ShapeButton16.Location = New System.Drawing.Point(96, 144)
        Me.ShapeButton16.Name = "ShapeButton16"
        Me.ShapeButton16.PressedColor = System.Drawing.Color.Khaki
        Me.ShapeButton16.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Ellipse
        Me.ShapeButton16.Size = New System.Drawing.Size(80, 24)
        Me.ShapeButton16.TabIndex = 15
        Me.ShapeButton16.TabStop = False
        Me.ShapeButton16.Text = "OK"
        Me.ShapeButton16.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShapeButton15
        '
        Me.ShapeButton15.FaceColor = System.Drawing.Color.Lavender
        Me.ShapeButton15.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShapeButton15.ImageIndex = 14
        Me.ShapeButton15.Location = New System.Drawing.Point(368, 144)
        Me.ShapeButton15.Name = "ShapeButton15"
        Me.ShapeButton15.PressedColor = System.Drawing.Color.Khaki
        Me.ShapeButton15.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RoundTriangle
        Me.ShapeButton15.Size = New System.Drawing.Size(80, 24)
        Me.ShapeButton15.TabIndex = 14
        Me.ShapeButton15.TabStop = False
        Me.ShapeButton15.Text = "OK"
        Me.ShapeButton15.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShapeButton14
        '
        Me.ShapeButton14.FaceColor = System.Drawing.Color.Lavender
        Me.ShapeButton14.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShapeButton14.ImageIndex = 14
        Me.ShapeButton14.Location = New System.Drawing.Point(184, 144)
        Me.ShapeButton14.Name = "ShapeButton14"
        Me.ShapeButton14.PressedColor = System.Drawing.Color.Khaki
        Me.ShapeButton14.Size = New System.Drawing.Size(80, 24)
        Me.ShapeButton14.TabIndex = 13
        Me.ShapeButton14.TabStop = False
        Me.ShapeButton14.Text = "OK"
        Me.ShapeButton14.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShapeButton13
        '
        Me.ShapeButton13.FaceColor = System.Drawing.Color.Lavender
        Me.ShapeButton13.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShapeButton13.ImageIndex = 14
        Me.ShapeButton13.Location = New System.Drawing.Point(280, 144)
        Me.ShapeButton13.Name = "ShapeButton13"
        Me.ShapeButton13.PressedColor = System.Drawing.Color.Khaki
        Me.ShapeButton13.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RoundRectangle
        Me.ShapeButton13.Size = New System.Drawing.Size(80, 24)
        Me.ShapeButton13.TabIndex = 12
        Me.ShapeButton13.TabStop = False
        Me.ShapeButton13.Text = "OK"
        Me.ShapeButton13.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShapeButton12
        '
        Me.ShapeButton12.FaceColor = System.Drawing.Color.Lavender
        Me.ShapeButton12.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShapeButton12.ImageIndex = 14
        Me.ShapeButton12.Location = New System.Drawing.Point(184, 80)
        Me.ShapeButton12.Name = "ShapeButton12"
        Me.ShapeButton12.PressedColor = System.Drawing.Color.Khaki
        Me.ShapeButton12.Size = New System.Drawing.Size(88, 56)
        Me.ShapeButton12.TabIndex = 11
        Me.ShapeButton12.TabStop = False
        Me.ShapeButton12.Text = "OK"
        Me.ShapeButton12.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShapeButton11
        '
        Me.ShapeButton11.FaceColor = System.Drawing.Color.Lavender
        Me.ShapeButton11.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShapeButton11.Location = New System.Drawing.Point(328, 24)
        Me.ShapeButton11.Name = "ShapeButton11"
        Me.ShapeButton11.PressedColor = System.Drawing.Color.Khaki
        Me.ShapeButton11.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Star8
        Me.ShapeButton11.Size = New System.Drawing.Size(40, 40)
        Me.ShapeButton11.TabIndex = 10
        Me.ShapeButton11.TabStop = False
        Me.ShapeButton11.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShapeButton10
        '
        Me.ShapeButton10.FaceColor = System.Drawing.Color.Lavender
        Me.ShapeButton10.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Flat
        Me.ShapeButton10.ImageIndex = 14
        Me.ShapeButton10.Location = New System.Drawing.Point(8, 144)
        Me.ShapeButton10.Name = "ShapeButton10"
        Me.ShapeButton10.PressedColor = System.Drawing.Color.Khaki
        Me.ShapeButton10.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Rectangle
        Me.ShapeButton10.Size = New System.Drawing.Size(80, 24)
        Me.ShapeButton10.TabIndex = 9
        Me.ShapeButton10.TabStop = False
    End Sub
End Class
