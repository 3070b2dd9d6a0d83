Imports JalveVex.Windows.Forms.Magnetic

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.MagneticPanel16 = New JalveVex.Windows.Forms.Magnetic.MagneticPanel
        Me.Round3DButton18 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Round3DButton17 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Round3DButton16 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.ShadowButton27 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton28 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.LabelButton1 = New JalveVex.Windows.Forms.Magnetic.LabelButton
        Me.ShadowButton25 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.RadioButton3 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.RadioButton2 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.RadioButton1 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.ShadowButton16 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShapeButton17 = New JalveVex.Windows.Forms.Magnetic.ShapeButton
        Me.Push3DButton14 = New JalveVex.Windows.Forms.Magnetic.Push3DButton
        Me.Round3DButton15 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.MagneticGroupBox8 = New JalveVex.Windows.Forms.Magnetic.MagneticGroupBox
        Me.RadioButton25 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.RadioButton26 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.RadioButton27 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.MagneticGroupBox1 = New JalveVex.Windows.Forms.Magnetic.MagneticGroupBox
        Me.RadioButton24 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.RadioButton23 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.RadioButton4 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.MagneticPanel2 = New JalveVex.Windows.Forms.Magnetic.MagneticPanel
        Me.MagneticPanel10 = New JalveVex.Windows.Forms.Magnetic.MagneticPanel
        Me.MagneticPanel9 = New JalveVex.Windows.Forms.Magnetic.MagneticPanel
        Me.MagneticPanel8 = New JalveVex.Windows.Forms.Magnetic.MagneticPanel
        Me.MagneticPanel7 = New JalveVex.Windows.Forms.Magnetic.MagneticPanel
        Me.MagneticPanel1 = New JalveVex.Windows.Forms.Magnetic.MagneticPanel
        Me.MagneticPanel6 = New JalveVex.Windows.Forms.Magnetic.MagneticPanel
        Me.MagneticPanel5 = New JalveVex.Windows.Forms.Magnetic.MagneticPanel
        Me.MagneticPanel4 = New JalveVex.Windows.Forms.Magnetic.MagneticPanel
        Me.MagneticPanel3 = New JalveVex.Windows.Forms.Magnetic.MagneticPanel
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Push3DButton16 = New JalveVex.Windows.Forms.Magnetic.Push3DButton
        Me.Push3DButton15 = New JalveVex.Windows.Forms.Magnetic.Push3DButton
        Me.Round3DButton23 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Round3DButton21 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Round3DButton22 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Round3DButton19 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Round3DButton20 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Round3DButton14 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Round3DButton13 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.MagneticPanel13 = New JalveVex.Windows.Forms.Magnetic.MagneticPanel
        Me.Round3DButton12 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Round3DButton11 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Round3DButton10 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Round3DButton9 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.MagneticPanel12 = New JalveVex.Windows.Forms.Magnetic.MagneticPanel
        Me.Push3DButton8 = New JalveVex.Windows.Forms.Magnetic.Push3DButton
        Me.Push3DButton7 = New JalveVex.Windows.Forms.Magnetic.Push3DButton
        Me.Push3DButton6 = New JalveVex.Windows.Forms.Magnetic.Push3DButton
        Me.Push3DButton5 = New JalveVex.Windows.Forms.Magnetic.Push3DButton
        Me.Push3DButton4 = New JalveVex.Windows.Forms.Magnetic.Push3DButton
        Me.Push3DButton3 = New JalveVex.Windows.Forms.Magnetic.Push3DButton
        Me.Push3DButton2 = New JalveVex.Windows.Forms.Magnetic.Push3DButton
        Me.Push3DButton1 = New JalveVex.Windows.Forms.Magnetic.Push3DButton
        Me.MagneticPanel11 = New JalveVex.Windows.Forms.Magnetic.MagneticPanel
        Me.Round3DButton8 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Round3DButton7 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Round3DButton6 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Round3DButton5 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Round3DButton4 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Round3DButton3 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Round3DButton2 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Round3DButton1 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.MagneticPanel14 = New JalveVex.Windows.Forms.Magnetic.MagneticPanel
        Me.Push3DButton13 = New JalveVex.Windows.Forms.Magnetic.Push3DButton
        Me.Push3DButton12 = New JalveVex.Windows.Forms.Magnetic.Push3DButton
        Me.Push3DButton11 = New JalveVex.Windows.Forms.Magnetic.Push3DButton
        Me.Push3DButton10 = New JalveVex.Windows.Forms.Magnetic.Push3DButton
        Me.Push3DButton9 = New JalveVex.Windows.Forms.Magnetic.Push3DButton
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.MagneticPanel15 = New JalveVex.Windows.Forms.Magnetic.MagneticPanel
        Me.ShadowButton33 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.Push3DButton17 = New JalveVex.Windows.Forms.Magnetic.Push3DButton
        Me.ShapeButton16 = New JalveVex.Windows.Forms.Magnetic.ShapeButton
        Me.ShapeButton15 = New JalveVex.Windows.Forms.Magnetic.ShapeButton
        Me.ShapeButton14 = New JalveVex.Windows.Forms.Magnetic.ShapeButton
        Me.ShapeButton13 = New JalveVex.Windows.Forms.Magnetic.ShapeButton
        Me.ShapeButton12 = New JalveVex.Windows.Forms.Magnetic.ShapeButton
        Me.ShapeButton11 = New JalveVex.Windows.Forms.Magnetic.ShapeButton
        Me.ShapeButton10 = New JalveVex.Windows.Forms.Magnetic.ShapeButton
        Me.ShapeButton9 = New JalveVex.Windows.Forms.Magnetic.ShapeButton
        Me.ShapeButton8 = New JalveVex.Windows.Forms.Magnetic.ShapeButton
        Me.ShapeButton7 = New JalveVex.Windows.Forms.Magnetic.ShapeButton
        Me.ShapeButton6 = New JalveVex.Windows.Forms.Magnetic.ShapeButton
        Me.ShapeButton5 = New JalveVex.Windows.Forms.Magnetic.ShapeButton
        Me.ShapeButton4 = New JalveVex.Windows.Forms.Magnetic.ShapeButton
        Me.ShapeButton3 = New JalveVex.Windows.Forms.Magnetic.ShapeButton
        Me.ShapeButton2 = New JalveVex.Windows.Forms.Magnetic.ShapeButton
        Me.ShapeButton1 = New JalveVex.Windows.Forms.Magnetic.ShapeButton
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.ShadowButton29 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton30 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton31 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton32 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton26 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton24 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton23 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton22 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton21 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton20 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton19 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton18 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton17 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton15 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton14 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton13 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton12 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton11 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton10 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton9 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton8 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton7 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton6 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton5 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton4 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton3 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton2 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton1 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.MagneticGroupBox7 = New JalveVex.Windows.Forms.Magnetic.MagneticGroupBox
        Me.RadioButton20 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.RadioButton21 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.RadioButton22 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.MagneticGroupBox6 = New JalveVex.Windows.Forms.Magnetic.MagneticGroupBox
        Me.RadioButton17 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.RadioButton18 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.RadioButton19 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.MagneticGroupBox5 = New JalveVex.Windows.Forms.Magnetic.MagneticGroupBox
        Me.RadioButton14 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.RadioButton15 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.RadioButton16 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.MagneticGroupBox4 = New JalveVex.Windows.Forms.Magnetic.MagneticGroupBox
        Me.RadioButton11 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.RadioButton12 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.RadioButton13 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.MagneticGroupBox3 = New JalveVex.Windows.Forms.Magnetic.MagneticGroupBox
        Me.RadioButton8 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.RadioButton9 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.RadioButton10 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.MagneticGroupBox2 = New JalveVex.Windows.Forms.Magnetic.MagneticGroupBox
        Me.RadioButton7 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.RadioButton6 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.RadioButton5 = New JalveVex.Windows.Forms.Magnetic.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Shape3DButton6 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Shape3DButton5 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Shape3DButton4 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Shape3DButton3 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Shape3DButton2 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Shape3DButton1 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.MagneticPanel16.SuspendLayout()
        Me.MagneticGroupBox8.SuspendLayout()
        Me.MagneticGroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.MagneticPanel2.SuspendLayout()
        Me.MagneticPanel1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.MagneticPanel13.SuspendLayout()
        Me.MagneticPanel12.SuspendLayout()
        Me.MagneticPanel11.SuspendLayout()
        Me.MagneticPanel14.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.MagneticPanel15.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.MagneticGroupBox7.SuspendLayout()
        Me.MagneticGroupBox6.SuspendLayout()
        Me.MagneticGroupBox5.SuspendLayout()
        Me.MagneticGroupBox4.SuspendLayout()
        Me.MagneticGroupBox3.SuspendLayout()
        Me.MagneticGroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage2, Me.TabPage4, Me.TabPage5, Me.TabPage6, Me.TabPage7})
        Me.TabControl1.Location = New System.Drawing.Point(8, 16)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(576, 376)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.MagneticPanel16})
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(568, 347)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Summary"
        '
        'MagneticPanel16
        '
        Me.MagneticPanel16.Controls.AddRange(New System.Windows.Forms.Control() {Me.Round3DButton18, Me.Round3DButton17, Me.Round3DButton16, Me.ShadowButton27, Me.ShadowButton28, Me.LabelButton1, Me.ShadowButton25, Me.RadioButton3, Me.RadioButton2, Me.RadioButton1, Me.ShadowButton16, Me.ShapeButton17, Me.Push3DButton14, Me.Round3DButton15, Me.MagneticGroupBox8, Me.MagneticGroupBox1})
        Me.MagneticPanel16.ExpandSize = New System.Drawing.Size(456, 296)
        Me.MagneticPanel16.Location = New System.Drawing.Point(8, 16)
        Me.MagneticPanel16.Name = "MagneticPanel16"
        Me.MagneticPanel16.Size = New System.Drawing.Size(456, 296)
        Me.MagneticPanel16.TabIndex = 1
        Me.MagneticPanel16.TabStop = True
        Me.MagneticPanel16.Text = "Expand-Collapse Panel"
        '
        'Round3DButton18
        '
        Me.Round3DButton18.BorderWidth = 2
        Me.Round3DButton18.ImageIndex = 3
        Me.Round3DButton18.ImageList = Me.ImageList1
        Me.Round3DButton18.Location = New System.Drawing.Point(328, 248)
        Me.Round3DButton18.Name = "Round3DButton18"
        Me.Round3DButton18.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Round
        Me.Round3DButton18.Size = New System.Drawing.Size(88, 24)
        Me.Round3DButton18.TabIndex = 29
        Me.Round3DButton18.Text = "Cancel"
        Me.Round3DButton18.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Magenta
        '
        'Round3DButton17
        '
        Me.Round3DButton17.BorderWidth = 2
        Me.Round3DButton17.ImageIndex = 14
        Me.Round3DButton17.ImageList = Me.ImageList1
        Me.Round3DButton17.Location = New System.Drawing.Point(232, 248)
        Me.Round3DButton17.Name = "Round3DButton17"
        Me.Round3DButton17.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Round
        Me.Round3DButton17.Size = New System.Drawing.Size(88, 24)
        Me.Round3DButton17.TabIndex = 28
        Me.Round3DButton17.Text = "OK"
        Me.Round3DButton17.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Round3DButton16
        '
        Me.Round3DButton16.FlatStyle = JalveVex.Windows.Forms.Magnetic.FlatStyle3D.Flat
        Me.Round3DButton16.ImageIndex = 4
        Me.Round3DButton16.ImageList = Me.ImageList1
        Me.Round3DButton16.Location = New System.Drawing.Point(120, 184)
        Me.Round3DButton16.Name = "Round3DButton16"
        Me.Round3DButton16.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Round
        Me.Round3DButton16.Size = New System.Drawing.Size(104, 32)
        Me.Round3DButton16.TabIndex = 27
        Me.Round3DButton16.Text = "Flat Button"
        Me.Round3DButton16.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton27
        '
        Me.ShadowButton27.FaceColor = System.Drawing.Color.Lavender
        Me.ShadowButton27.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Color
        Me.ShadowButton27.ImageIndex = 3
        Me.ShadowButton27.ImageList = Me.ImageList1
        Me.ShadowButton27.Location = New System.Drawing.Point(128, 248)
        Me.ShadowButton27.Name = "ShadowButton27"
        Me.ShadowButton27.PressShadowDepth = 3
        Me.ShadowButton27.ShadowColor = System.Drawing.SystemColors.Control
        Me.ShadowButton27.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Round
        Me.ShadowButton27.Size = New System.Drawing.Size(88, 24)
        Me.ShadowButton27.TabIndex = 26
        Me.ShadowButton27.TabStop = False
        Me.ShadowButton27.Text = "Cancel"
        Me.ShadowButton27.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(False, False, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton28
        '
        Me.ShadowButton28.FaceColor = System.Drawing.Color.Lavender
        Me.ShadowButton28.FaceStyle = JalveVex.Windows.Forms.Magnetic.ButtonFaceStyle.Color
        Me.ShadowButton28.ImageIndex = 14
        Me.ShadowButton28.ImageList = Me.ImageList1
        Me.ShadowButton28.Location = New System.Drawing.Point(32, 248)
        Me.ShadowButton28.Name = "ShadowButton28"
        Me.ShadowButton28.PressShadowDepth = 3
        Me.ShadowButton28.ShadowColor = System.Drawing.SystemColors.Control
        Me.ShadowButton28.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Round
        Me.ShadowButton28.Size = New System.Drawing.Size(88, 24)
        Me.ShadowButton28.TabIndex = 25
        Me.ShadowButton28.TabStop = False
        Me.ShadowButton28.Text = "OK"
        Me.ShadowButton28.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(False, False, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'LabelButton1
        '
        Me.LabelButton1.Location = New System.Drawing.Point(8, 224)
        Me.LabelButton1.Name = "LabelButton1"
        Me.LabelButton1.Size = New System.Drawing.Size(96, 24)
        Me.LabelButton1.TabIndex = 12
        Me.LabelButton1.Text = "LabelButton"
        Me.LabelButton1.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton25
        '
        Me.ShadowButton25.FaceColor = System.Drawing.Color.Gainsboro
        Me.ShadowButton25.ImageIndex = 16
        Me.ShadowButton25.ImageList = Me.ImageList1
        Me.ShadowButton25.Location = New System.Drawing.Point(120, 144)
        Me.ShadowButton25.Name = "ShadowButton25"
        Me.ShadowButton25.PressShadowDepth = 3
        Me.ShadowButton25.ShadowColor = System.Drawing.SystemColors.Control
        Me.ShadowButton25.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Trapezia
        Me.ShadowButton25.Size = New System.Drawing.Size(120, 32)
        Me.ShadowButton25.TabIndex = 11
        Me.ShadowButton25.Text = "Shadow Button"
        Me.ShadowButton25.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, False, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'RadioButton3
        '
        Me.RadioButton3.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.CheckBox
        Me.RadioButton3.Location = New System.Drawing.Point(8, 192)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.PinColor = System.Drawing.Color.MediumSeaGreen
        Me.RadioButton3.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Rectangle
        Me.RadioButton3.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton3.TabIndex = 8
        Me.RadioButton3.Text = "Check Box"
        Me.RadioButton3.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'RadioButton2
        '
        Me.RadioButton2.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.CheckBox
        Me.RadioButton2.ButtonStyle = JalveVex.Windows.Forms.Magnetic.RadioButtonStyle.Flat
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(8, 168)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.PinColor = System.Drawing.Color.Gold
        Me.RadioButton2.PinShape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Diamond
        Me.RadioButton2.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Diamond
        Me.RadioButton2.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton2.TabIndex = 7
        Me.RadioButton2.Text = "Check Box"
        Me.RadioButton2.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(False, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'RadioButton1
        '
        Me.RadioButton1.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.CheckBox
        Me.RadioButton1.ButtonStyle = JalveVex.Windows.Forms.Magnetic.RadioButtonStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(8, 144)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.PinColor = System.Drawing.Color.LightSkyBlue
        Me.RadioButton1.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Rectangle
        Me.RadioButton1.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton1.TabIndex = 6
        Me.RadioButton1.Text = "Check Box"
        Me.RadioButton1.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(False, False, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton16
        '
        Me.ShadowButton16.ImageIndex = 9
        Me.ShadowButton16.ImageList = Me.ImageList1
        Me.ShadowButton16.Location = New System.Drawing.Point(120, 72)
        Me.ShadowButton16.Name = "ShadowButton16"
        Me.ShadowButton16.PressShadowDepth = 3
        Me.ShadowButton16.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.House
        Me.ShadowButton16.Size = New System.Drawing.Size(128, 64)
        Me.ShadowButton16.TabIndex = 5
        Me.ShadowButton16.Text = "Shadow Button"
        Me.ShadowButton16.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShapeButton17
        '
        Me.ShapeButton17.ImageIndex = 7
        Me.ShapeButton17.ImageList = Me.ImageList1
        Me.ShapeButton17.Location = New System.Drawing.Point(120, 32)
        Me.ShapeButton17.Name = "ShapeButton17"
        Me.ShapeButton17.PressedColor = System.Drawing.Color.CornflowerBlue
        Me.ShapeButton17.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Round
        Me.ShapeButton17.Size = New System.Drawing.Size(104, 32)
        Me.ShapeButton17.TabIndex = 4
        Me.ShapeButton17.Text = "Shape Button"
        Me.ShapeButton17.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(False, False, System.Drawing.Color.DarkMagenta, System.Drawing.Color.White)
        '
        'Push3DButton14
        '
        Me.Push3DButton14.ImageIndex = 2
        Me.Push3DButton14.ImageList = Me.ImageList1
        Me.Push3DButton14.Location = New System.Drawing.Point(8, 88)
        Me.Push3DButton14.Name = "Push3DButton14"
        Me.Push3DButton14.Size = New System.Drawing.Size(96, 48)
        Me.Push3DButton14.TabIndex = 3
        Me.Push3DButton14.Text = "Push Button"
        Me.Push3DButton14.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Round3DButton15
        '
        Me.Round3DButton15.FaceColor = System.Drawing.Color.Gainsboro
        Me.Round3DButton15.ForeColor = System.Drawing.Color.DimGray
        Me.Round3DButton15.ImageIndex = 10
        Me.Round3DButton15.ImageList = Me.ImageList1
        Me.Round3DButton15.Location = New System.Drawing.Point(8, 32)
        Me.Round3DButton15.Name = "Round3DButton15"
        Me.Round3DButton15.Size = New System.Drawing.Size(96, 48)
        Me.Round3DButton15.TabIndex = 2
        Me.Round3DButton15.Text = "3D Button"
        Me.Round3DButton15.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(False, True, System.Drawing.Color.DarkGray, System.Drawing.Color.WhiteSmoke)
        '
        'MagneticGroupBox8
        '
        Me.MagneticGroupBox8.BevelStyle = JalveVex.Windows.Forms.Magnetic.BevelStyles.Z
        Me.MagneticGroupBox8.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton25, Me.RadioButton26, Me.RadioButton27})
        Me.MagneticGroupBox8.ExpandSize = New System.Drawing.Size(200, 104)
        Me.MagneticGroupBox8.Location = New System.Drawing.Point(248, 136)
        Me.MagneticGroupBox8.Name = "MagneticGroupBox8"
        Me.MagneticGroupBox8.Size = New System.Drawing.Size(200, 104)
        Me.MagneticGroupBox8.TabIndex = 10
        Me.MagneticGroupBox8.TabStop = True
        Me.MagneticGroupBox8.Text = "Button Group"
        '
        'RadioButton25
        '
        Me.RadioButton25.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.RadioButton
        Me.RadioButton25.Location = New System.Drawing.Point(8, 64)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Round
        Me.RadioButton25.TabIndex = 3
        Me.RadioButton25.Text = "Radio Button"
        Me.RadioButton25.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, False, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'RadioButton26
        '
        Me.RadioButton26.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.RadioButton
        Me.RadioButton26.Location = New System.Drawing.Point(8, 40)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Round
        Me.RadioButton26.TabIndex = 2
        Me.RadioButton26.Text = "Radio Button"
        Me.RadioButton26.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, False, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'RadioButton27
        '
        Me.RadioButton27.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.RadioButton
        Me.RadioButton27.Checked = True
        Me.RadioButton27.Location = New System.Drawing.Point(8, 16)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Round
        Me.RadioButton27.TabIndex = 1
        Me.RadioButton27.Text = "Radio Button"
        Me.RadioButton27.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, False, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'MagneticGroupBox1
        '
        Me.MagneticGroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton24, Me.RadioButton23, Me.RadioButton4})
        Me.MagneticGroupBox1.DoubleLine = False
        Me.MagneticGroupBox1.ExpandSize = New System.Drawing.Size(200, 100)
        Me.MagneticGroupBox1.Location = New System.Drawing.Point(248, 24)
        Me.MagneticGroupBox1.Name = "MagneticGroupBox1"
        Me.MagneticGroupBox1.TabIndex = 9
        Me.MagneticGroupBox1.TabStop = True
        Me.MagneticGroupBox1.Text = "Flat Group Box"
        '
        'RadioButton24
        '
        Me.RadioButton24.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.RadioButton
        Me.RadioButton24.ButtonStyle = JalveVex.Windows.Forms.Magnetic.RadioButtonStyle.Flat
        Me.RadioButton24.Location = New System.Drawing.Point(8, 72)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.PinColor = System.Drawing.Color.Gainsboro
        Me.RadioButton24.TabIndex = 3
        Me.RadioButton24.Text = "Radio Button"
        Me.RadioButton24.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'RadioButton23
        '
        Me.RadioButton23.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.RadioButton
        Me.RadioButton23.ButtonStyle = JalveVex.Windows.Forms.Magnetic.RadioButtonStyle.Flat
        Me.RadioButton23.Location = New System.Drawing.Point(8, 48)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.PinColor = System.Drawing.Color.Gainsboro
        Me.RadioButton23.TabIndex = 2
        Me.RadioButton23.Text = "Radio Button"
        Me.RadioButton23.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'RadioButton4
        '
        Me.RadioButton4.Behaviour = JalveVex.Windows.Forms.Magnetic.ButtonBehaviour.RadioButton
        Me.RadioButton4.ButtonStyle = JalveVex.Windows.Forms.Magnetic.RadioButtonStyle.Flat
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.PinColor = System.Drawing.Color.Gainsboro
        Me.RadioButton4.TabIndex = 1
        Me.RadioButton4.Text = "Radio Button"
        Me.RadioButton4.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.MagneticPanel2, Me.MagneticPanel1})
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(568, 347)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Panels"
        '
        'MagneticPanel2
        '
        Me.MagneticPanel2.BevelStyle = JalveVex.Windows.Forms.Magnetic.BevelStyles.Flat
        Me.MagneticPanel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.MagneticPanel10, Me.MagneticPanel9, Me.MagneticPanel8, Me.MagneticPanel7})
        Me.MagneticPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.MagneticPanel2.ExpandSize = New System.Drawing.Size(568, 152)
        Me.MagneticPanel2.Location = New System.Drawing.Point(0, 144)
        Me.MagneticPanel2.Name = "MagneticPanel2"
        Me.MagneticPanel2.Size = New System.Drawing.Size(568, 152)
        Me.MagneticPanel2.TabIndex = 1
        Me.MagneticPanel2.Text = "Simple"
        '
        'MagneticPanel10
        '
        Me.MagneticPanel10.AllowCollapse = False
        Me.MagneticPanel10.BevelStyle = JalveVex.Windows.Forms.Magnetic.BevelStyles.Real
        Me.MagneticPanel10.CaptionEndColor = System.Drawing.Color.FloralWhite
        Me.MagneticPanel10.CaptionForeColor = System.Drawing.Color.Black
        Me.MagneticPanel10.CaptionStartColor = System.Drawing.Color.DodgerBlue
        Me.MagneticPanel10.ExpandSize = New System.Drawing.Size(200, 56)
        Me.MagneticPanel10.Location = New System.Drawing.Point(224, 88)
        Me.MagneticPanel10.Marker = JalveVex.Windows.Forms.Magnetic.PanelMarkerStyle.FourCorners
        Me.MagneticPanel10.Name = "MagneticPanel10"
        Me.MagneticPanel10.Size = New System.Drawing.Size(200, 56)
        Me.MagneticPanel10.TabIndex = 3
        Me.MagneticPanel10.Text = "Panel"
        '
        'MagneticPanel9
        '
        Me.MagneticPanel9.AllowCollapse = False
        Me.MagneticPanel9.CaptionEndColor = System.Drawing.Color.FloralWhite
        Me.MagneticPanel9.CaptionForeColor = System.Drawing.Color.Black
        Me.MagneticPanel9.CaptionStartColor = System.Drawing.Color.DodgerBlue
        Me.MagneticPanel9.ExpandSize = New System.Drawing.Size(200, 56)
        Me.MagneticPanel9.Location = New System.Drawing.Point(8, 24)
        Me.MagneticPanel9.Marker = JalveVex.Windows.Forms.Magnetic.PanelMarkerStyle.FourCorners
        Me.MagneticPanel9.Name = "MagneticPanel9"
        Me.MagneticPanel9.Size = New System.Drawing.Size(200, 56)
        Me.MagneticPanel9.TabIndex = 2
        Me.MagneticPanel9.Text = "Panel"
        '
        'MagneticPanel8
        '
        Me.MagneticPanel8.AllowCollapse = False
        Me.MagneticPanel8.BevelStyle = JalveVex.Windows.Forms.Magnetic.BevelStyles.Tab
        Me.MagneticPanel8.CaptionEndColor = System.Drawing.Color.FloralWhite
        Me.MagneticPanel8.CaptionForeColor = System.Drawing.Color.Black
        Me.MagneticPanel8.CaptionStartColor = System.Drawing.Color.DodgerBlue
        Me.MagneticPanel8.ExpandSize = New System.Drawing.Size(200, 48)
        Me.MagneticPanel8.Location = New System.Drawing.Point(224, 24)
        Me.MagneticPanel8.Marker = JalveVex.Windows.Forms.Magnetic.PanelMarkerStyle.FourCorners
        Me.MagneticPanel8.Name = "MagneticPanel8"
        Me.MagneticPanel8.Size = New System.Drawing.Size(200, 48)
        Me.MagneticPanel8.TabIndex = 1
        Me.MagneticPanel8.Text = "Panel"
        '
        'MagneticPanel7
        '
        Me.MagneticPanel7.AllowCollapse = False
        Me.MagneticPanel7.BevelStyle = JalveVex.Windows.Forms.Magnetic.BevelStyles.Vertical
        Me.MagneticPanel7.CaptionEndColor = System.Drawing.Color.FloralWhite
        Me.MagneticPanel7.CaptionForeColor = System.Drawing.Color.Black
        Me.MagneticPanel7.CaptionStartColor = System.Drawing.Color.DodgerBlue
        Me.MagneticPanel7.ExpandSize = New System.Drawing.Size(200, 56)
        Me.MagneticPanel7.Location = New System.Drawing.Point(8, 88)
        Me.MagneticPanel7.Marker = JalveVex.Windows.Forms.Magnetic.PanelMarkerStyle.FourCorners
        Me.MagneticPanel7.Name = "MagneticPanel7"
        Me.MagneticPanel7.Size = New System.Drawing.Size(200, 56)
        Me.MagneticPanel7.TabIndex = 0
        Me.MagneticPanel7.Text = "Panel"
        '
        'MagneticPanel1
        '
        Me.MagneticPanel1.BevelStyle = JalveVex.Windows.Forms.Magnetic.BevelStyles.Flat
        Me.MagneticPanel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.MagneticPanel6, Me.MagneticPanel5, Me.MagneticPanel4, Me.MagneticPanel3})
        Me.MagneticPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.MagneticPanel1.ExpandSize = New System.Drawing.Size(568, 144)
        Me.MagneticPanel1.Name = "MagneticPanel1"
        Me.MagneticPanel1.Size = New System.Drawing.Size(568, 144)
        Me.MagneticPanel1.TabIndex = 0
        Me.MagneticPanel1.Text = "Collapse - Expand"
        '
        'MagneticPanel6
        '
        Me.MagneticPanel6.BevelStyle = JalveVex.Windows.Forms.Magnetic.BevelStyles.Z
        Me.MagneticPanel6.CaptionEndColor = System.Drawing.Color.PaleTurquoise
        Me.MagneticPanel6.CaptionStartColor = System.Drawing.Color.Black
        Me.MagneticPanel6.ExpandSize = New System.Drawing.Size(200, 56)
        Me.MagneticPanel6.Location = New System.Drawing.Point(224, 80)
        Me.MagneticPanel6.Marker = JalveVex.Windows.Forms.Magnetic.PanelMarkerStyle.FourCorners
        Me.MagneticPanel6.Name = "MagneticPanel6"
        Me.MagneticPanel6.Size = New System.Drawing.Size(200, 56)
        Me.MagneticPanel6.TabIndex = 3
        Me.MagneticPanel6.Text = "Panel"
        '
        'MagneticPanel5
        '
        Me.MagneticPanel5.CaptionEndColor = System.Drawing.Color.WhiteSmoke
        Me.MagneticPanel5.CaptionForeColor = System.Drawing.Color.Black
        Me.MagneticPanel5.CaptionStartColor = System.Drawing.Color.LightGray
        Me.MagneticPanel5.ExpandSize = New System.Drawing.Size(200, 48)
        Me.MagneticPanel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MagneticPanel5.Location = New System.Drawing.Point(8, 24)
        Me.MagneticPanel5.Name = "MagneticPanel5"
        Me.MagneticPanel5.Size = New System.Drawing.Size(200, 48)
        Me.MagneticPanel5.TabIndex = 2
        Me.MagneticPanel5.Text = "Panel"
        '
        'MagneticPanel4
        '
        Me.MagneticPanel4.BevelStyle = JalveVex.Windows.Forms.Magnetic.BevelStyles.Horizontal
        Me.MagneticPanel4.CaptionEndColor = System.Drawing.Color.Lime
        Me.MagneticPanel4.CaptionStartColor = System.Drawing.Color.Black
        Me.MagneticPanel4.ExpandSize = New System.Drawing.Size(200, 56)
        Me.MagneticPanel4.Location = New System.Drawing.Point(8, 80)
        Me.MagneticPanel4.Name = "MagneticPanel4"
        Me.MagneticPanel4.Size = New System.Drawing.Size(200, 56)
        Me.MagneticPanel4.TabIndex = 1
        Me.MagneticPanel4.Text = "Panel"
        '
        'MagneticPanel3
        '
        Me.MagneticPanel3.BevelStyle = JalveVex.Windows.Forms.Magnetic.BevelStyles.Etched
        Me.MagneticPanel3.CaptionEndColor = System.Drawing.Color.SkyBlue
        Me.MagneticPanel3.CaptionStartColor = System.Drawing.Color.Blue
        Me.MagneticPanel3.ExpandSize = New System.Drawing.Size(200, 48)
        Me.MagneticPanel3.Location = New System.Drawing.Point(224, 24)
        Me.MagneticPanel3.Marker = JalveVex.Windows.Forms.Magnetic.PanelMarkerStyle.Round
        Me.MagneticPanel3.Name = "MagneticPanel3"
        Me.MagneticPanel3.Size = New System.Drawing.Size(200, 48)
        Me.MagneticPanel3.TabIndex = 0
        Me.MagneticPanel3.Text = "Panel"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.AddRange(New System.Windows.Forms.Control() {Me.Push3DButton16, Me.Push3DButton15, Me.Round3DButton23, Me.Round3DButton21, Me.Round3DButton22, Me.Round3DButton19, Me.Round3DButton20, Me.Round3DButton14, Me.Round3DButton13, Me.MagneticPanel13, Me.MagneticPanel12, Me.MagneticPanel11, Me.MagneticPanel14})
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

#End Region
End Class
