Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'RadioButton18
        '
        Me.RadioButton18.PinColor = System.Drawing.Color.LawnGreen
        Me.RadioButton18.PinShape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RightTriangle
        Me.RadioButton18.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RightTriangle
        Me.RadioButton18.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton18.TabIndex = 1
        Me.RadioButton18.Text = "Case 2"
        Me.RadioButton18.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, False, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'RadioButton19
        '
        Me.RadioButton19.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.AutoCheck
        Me.RadioButton19.ButtonStyle = JalveVex.Windows.Forms.Magnetic.RadioButtonStyle.SingleState
        Me.RadioButton19.Checked = True
        Me.RadioButton19.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.PinColor = System.Drawing.Color.LawnGreen
        Me.RadioButton19.PinShape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RightTriangle
        Me.RadioButton19.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RightTriangle
        Me.RadioButton19.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton19.TabIndex = 0
        Me.RadioButton19.Text = "Case 1"
        Me.RadioButton19.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, False, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'MagneticGroupBox5
        '
        Me.MagneticGroupBox5.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton14, Me.RadioButton15, Me.RadioButton16})
        Me.MagneticGroupBox5.DoubleLine = False
        Me.MagneticGroupBox5.ExpandSize = New System.Drawing.Size(128, 104)
        Me.MagneticGroupBox5.Location = New System.Drawing.Point(8, 128)
        Me.MagneticGroupBox5.Name = "MagneticGroupBox5"
        Me.MagneticGroupBox5.Size = New System.Drawing.Size(128, 104)
        Me.MagneticGroupBox5.TabIndex = 3
        Me.MagneticGroupBox5.Text = "Magnetic Group"
        '
        'RadioButton14
        '
        Me.RadioButton14.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.AutoCheck
        Me.RadioButton14.Location = New System.Drawing.Point(8, 72)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.PinColor = System.Drawing.Color.LightSalmon
        Me.RadioButton14.PinShape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Diamond
        Me.RadioButton14.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Diamond
        Me.RadioButton14.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton14.TabIndex = 2
        Me.RadioButton14.Text = "Case 3"
        Me.RadioButton14.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(False, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'RadioButton15
        '
        Me.RadioButton15.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.AutoCheck
        Me.RadioButton15.Location = New System.Drawing.Point(8, 48)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.PinColor = System.Drawing.Color.LightSalmon
        Me.RadioButton15.PinShape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Diamond
        Me.RadioButton15.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Diamond
        Me.RadioButton15.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton15.TabIndex = 1
        Me.RadioButton15.Text = "Case 2"
        Me.RadioButton15.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(False, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'RadioButton16
        '
        Me.RadioButton16.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.AutoCheck
        Me.RadioButton16.Checked = True
        Me.RadioButton16.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.PinColor = System.Drawing.Color.LightSalmon
        Me.RadioButton16.PinShape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Diamond
        Me.RadioButton16.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Diamond
        Me.RadioButton16.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton16.TabIndex = 0
        Me.RadioButton16.Text = "Case 1"
        Me.RadioButton16.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(False, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'MagneticGroupBox4
        '
        Me.MagneticGroupBox4.AllowCollapse = False
        Me.MagneticGroupBox4.BevelStyle = JalveVex.Windows.Forms.Magnetic.BevelStyles.RaisedInner
        Me.MagneticGroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton11, Me.RadioButton12, Me.RadioButton13})
        Me.MagneticGroupBox4.ExpandSize = New System.Drawing.Size(128, 104)
        Me.MagneticGroupBox4.Location = New System.Drawing.Point(280, 16)
        Me.MagneticGroupBox4.Name = "MagneticGroupBox4"
        Me.MagneticGroupBox4.Size = New System.Drawing.Size(128, 104)
        Me.MagneticGroupBox4.TabIndex = 2
        Me.MagneticGroupBox4.Text = "Magnetic Group"
        '
        'RadioButton11
        '
        Me.RadioButton11.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.AutoCheck
        Me.RadioButton11.ButtonStyle = JalveVex.Windows.Forms.Magnetic.RadioButtonStyle.SingleState
        Me.RadioButton11.Location = New System.Drawing.Point(8, 72)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.PinColor = System.Drawing.Color.LightSkyBlue
        Me.RadioButton11.PinShape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RightArrow
        Me.RadioButton11.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RightArrow
        Me.RadioButton11.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton11.TabIndex = 2
        Me.RadioButton11.Text = "Case 3"
        Me.RadioButton11.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'RadioButton12
        '
        Me.RadioButton12.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.AutoCheck
        Me.RadioButton12.ButtonStyle = JalveVex.Windows.Forms.Magnetic.RadioButtonStyle.SingleState
        Me.RadioButton12.Location = New System.Drawing.Point(8, 48)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.PinColor = System.Drawing.Color.LightSkyBlue
        Me.RadioButton12.PinShape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RightArrow
        Me.RadioButton12.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RightArrow
        Me.RadioButton12.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton12.TabIndex = 1
        Me.RadioButton12.Text = "Case 2"
        Me.RadioButton12.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'RadioButton13
        '
        Me.RadioButton13.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.AutoCheck
        Me.RadioButton13.ButtonStyle = JalveVex.Windows.Forms.Magnetic.RadioButtonStyle.SingleState
        Me.RadioButton13.Checked = True
        Me.RadioButton13.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.PinColor = System.Drawing.Color.LightSkyBlue
        Me.RadioButton13.PinShape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RightArrow
        Me.RadioButton13.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RightArrow
        Me.RadioButton13.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton13.TabIndex = 0
        Me.RadioButton13.Text = "Case 1"
        Me.RadioButton13.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'MagneticGroupBox3
        '
        Me.MagneticGroupBox3.BevelStyle = JalveVex.Windows.Forms.Magnetic.BevelStyles.BumpInner
        Me.MagneticGroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton8, Me.RadioButton9, Me.RadioButton10})
        Me.MagneticGroupBox3.ExpandSize = New System.Drawing.Size(128, 104)
        Me.MagneticGroupBox3.Location = New System.Drawing.Point(144, 16)
        Me.MagneticGroupBox3.Name = "MagneticGroupBox3"
        Me.MagneticGroupBox3.Size = New System.Drawing.Size(128, 104)
        Me.MagneticGroupBox3.TabIndex = 1
        Me.MagneticGroupBox3.Text = "Magnetic Group"
        '
        'RadioButton8
        '
        Me.RadioButton8.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.AutoCheck
        Me.RadioButton8.ButtonStyle = JalveVex.Windows.Forms.Magnetic.RadioButtonStyle.SingleState
        Me.RadioButton8.Location = New System.Drawing.Point(8, 72)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.PinColor = System.Drawing.Color.LightSeaGreen
        Me.RadioButton8.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton8.TabIndex = 2
        Me.RadioButton8.Text = "Case 3"
        Me.RadioButton8.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(False, False, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'RadioButton9
        '
        Me.RadioButton9.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.AutoCheck
        Me.RadioButton9.ButtonStyle = JalveVex.Windows.Forms.Magnetic.RadioButtonStyle.SingleState
        Me.RadioButton9.Location = New System.Drawing.Point(8, 48)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.PinColor = System.Drawing.Color.LightSeaGreen
        Me.RadioButton9.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton9.TabIndex = 1
        Me.RadioButton9.Text = "Case 2"
        Me.RadioButton9.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(False, False, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'RadioButton10
        '
        Me.RadioButton10.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.AutoCheck
        Me.RadioButton10.ButtonStyle = JalveVex.Windows.Forms.Magnetic.RadioButtonStyle.SingleState
        Me.RadioButton10.Checked = True
        Me.RadioButton10.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.PinColor = System.Drawing.Color.LightSeaGreen
        Me.RadioButton10.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton10.TabIndex = 0
        Me.RadioButton10.Text = "Case 1"
        Me.RadioButton10.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(False, False, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'MagneticGroupBox2
        '
        Me.MagneticGroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton7, Me.RadioButton6, Me.RadioButton5})
        Me.MagneticGroupBox2.ExpandSize = New System.Drawing.Size(128, 104)
        Me.MagneticGroupBox2.Location = New System.Drawing.Point(8, 16)
        Me.MagneticGroupBox2.Name = "MagneticGroupBox2"
        Me.MagneticGroupBox2.Size = New System.Drawing.Size(128, 104)
        Me.MagneticGroupBox2.TabIndex = 0
        Me.MagneticGroupBox2.Text = "Magnetic Group"
        '
        'RadioButton7
        '
        Me.RadioButton7.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.AutoCheck
        Me.RadioButton7.Location = New System.Drawing.Point(8, 72)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton7.TabIndex = 2
        Me.RadioButton7.Text = "Case 3"
        Me.RadioButton7.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'RadioButton6
        '
        Me.RadioButton6.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.AutoCheck
        Me.RadioButton6.Location = New System.Drawing.Point(8, 48)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton6.TabIndex = 1
        Me.RadioButton6.Text = "Case 2"
        Me.RadioButton6.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'RadioButton5
        '
        Me.RadioButton5.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.AutoCheck
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton5.TabIndex = 0
        Me.RadioButton5.Text = "Case 1"
        Me.RadioButton5.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Shape3DButton6, Me.Shape3DButton5, Me.Shape3DButton4, Me.Shape3DButton3, Me.Shape3DButton2, Me.Shape3DButton1})
        Me.Panel1.Location = New System.Drawing.Point(8, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(576, 40)
        Me.Panel1.TabIndex = 1
        '
        'Shape3DButton6
        '
        Me.Shape3DButton6.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.AutoCheck
        Me.Shape3DButton6.BorderWidth = 2
        Me.Shape3DButton6.FaceColor = System.Drawing.Color.OldLace
        Me.Shape3DButton6.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Angular
        Me.Shape3DButton6.HighlightColor = System.Drawing.Color.Gold
        Me.Shape3DButton6.Location = New System.Drawing.Point(480, 16)
        Me.Shape3DButton6.Name = "Shape3DButton6"
        Me.Shape3DButton6.PressedColor = System.Drawing.Color.LemonChiffon
        Me.Shape3DButton6.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RoundedRectangle
        Me.Shape3DButton6.Size = New System.Drawing.Size(96, 24)
        Me.Shape3DButton6.TabIndex = 5
        Me.Shape3DButton6.Text = "Radio Buttons"
        Me.Shape3DButton6.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Shape3DButton5
        '
        Me.Shape3DButton5.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.AutoCheck
        Me.Shape3DButton5.BorderWidth = 2
        Me.Shape3DButton5.FaceColor = System.Drawing.Color.OldLace
        Me.Shape3DButton5.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Angular
        Me.Shape3DButton5.HighlightColor = System.Drawing.Color.Gold
        Me.Shape3DButton5.Location = New System.Drawing.Point(384, 16)
        Me.Shape3DButton5.Name = "Shape3DButton5"
        Me.Shape3DButton5.PressedColor = System.Drawing.Color.LemonChiffon
        Me.Shape3DButton5.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RoundedRectangle
        Me.Shape3DButton5.Size = New System.Drawing.Size(96, 24)
        Me.Shape3DButton5.TabIndex = 4
        Me.Shape3DButton5.Text = "Shadow Buttons"
        Me.Shape3DButton5.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Shape3DButton4
        '
        Me.Shape3DButton4.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.AutoCheck
        Me.Shape3DButton4.BorderWidth = 2
        Me.Shape3DButton4.FaceColor = System.Drawing.Color.OldLace
        Me.Shape3DButton4.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Angular
        Me.Shape3DButton4.HighlightColor = System.Drawing.Color.Gold
        Me.Shape3DButton4.Location = New System.Drawing.Point(288, 16)
        Me.Shape3DButton4.Name = "Shape3DButton4"
        Me.Shape3DButton4.PressedColor = System.Drawing.Color.LemonChiffon
        Me.Shape3DButton4.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RoundedRectangle
        Me.Shape3DButton4.Size = New System.Drawing.Size(96, 24)
        Me.Shape3DButton4.TabIndex = 3
        Me.Shape3DButton4.Text = "Flat Buttons"
        Me.Shape3DButton4.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Shape3DButton3
        '
        Me.Shape3DButton3.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.AutoCheck
        Me.Shape3DButton3.BorderWidth = 2
        Me.Shape3DButton3.FaceColor = System.Drawing.Color.OldLace
        Me.Shape3DButton3.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Angular
        Me.Shape3DButton3.HighlightColor = System.Drawing.Color.Gold
        Me.Shape3DButton3.Location = New System.Drawing.Point(192, 16)
        Me.Shape3DButton3.Name = "Shape3DButton3"
        Me.Shape3DButton3.PressedColor = System.Drawing.Color.LemonChiffon
        Me.Shape3DButton3.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RoundedRectangle
        Me.Shape3DButton3.Size = New System.Drawing.Size(96, 24)
        Me.Shape3DButton3.TabIndex = 2
        Me.Shape3DButton3.Text = "3D Buttons"
        Me.Shape3DButton3.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Shape3DButton2
        '
        Me.Shape3DButton2.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.AutoCheck
        Me.Shape3DButton2.BorderWidth = 2
        Me.Shape3DButton2.FaceColor = System.Drawing.Color.OldLace
        Me.Shape3DButton2.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Angular
        Me.Shape3DButton2.HighlightColor = System.Drawing.Color.Gold
        Me.Shape3DButton2.Location = New System.Drawing.Point(96, 16)
        Me.Shape3DButton2.Name = "Shape3DButton2"
        Me.Shape3DButton2.PressedColor = System.Drawing.Color.LemonChiffon
        Me.Shape3DButton2.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RoundedRectangle
        Me.Shape3DButton2.Size = New System.Drawing.Size(96, 24)
        Me.Shape3DButton2.TabIndex = 1
        Me.Shape3DButton2.Text = "Panels"
        Me.Shape3DButton2.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Shape3DButton1
        '
        Me.Shape3DButton1.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.AutoCheck
        Me.Shape3DButton1.BorderWidth = 2
        Me.Shape3DButton1.Checked = True
        Me.Shape3DButton1.FaceColor = System.Drawing.Color.OldLace
        Me.Shape3DButton1.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Angular
        Me.Shape3DButton1.HighlightColor = System.Drawing.Color.Gold
        Me.Shape3DButton1.Location = New System.Drawing.Point(0, 16)
        Me.Shape3DButton1.Name = "Shape3DButton1"
        Me.Shape3DButton1.PressedColor = System.Drawing.Color.LemonChiffon
        Me.Shape3DButton1.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RoundedRectangle
        Me.Shape3DButton1.Size = New System.Drawing.Size(96, 24)
        Me.Shape3DButton1.TabIndex = 0
        Me.Shape3DButton1.Text = "Summary"
        Me.Shape3DButton1.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(594, 424)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel1, Me.TabControl1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Form1"
        Me.Text = "Magnetic Controls Demo"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.MagneticPanel16.ResumeLayout(False)
        Me.MagneticGroupBox8.ResumeLayout(False)
        Me.MagneticGroupBox1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.MagneticPanel2.ResumeLayout(False)
        Me.MagneticPanel1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.MagneticPanel13.ResumeLayout(False)
        Me.MagneticPanel12.ResumeLayout(False)
        Me.MagneticPanel11.ResumeLayout(False)
        Me.MagneticPanel14.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.MagneticPanel15.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.MagneticGroupBox7.ResumeLayout(False)
        Me.MagneticGroupBox6.ResumeLayout(False)
        Me.MagneticGroupBox5.ResumeLayout(False)
        Me.MagneticGroupBox4.ResumeLayout(False)
        Me.MagneticGroupBox3.ResumeLayout(False)
        Me.MagneticGroupBox2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
