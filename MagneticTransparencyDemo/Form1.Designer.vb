Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ShadowButton1 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents Shape3DButton1 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents ShadowButton2 As JalveVex.Windows.Forms.Magnetic.ShadowButton

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Shape3DButton2 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents ShadowButton3 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents MagneticGroupBox1 As JalveVex.Windows.Forms.Magnetic.MagneticGroupBox
    Friend WithEvents Shape3DButton3 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents ShadowButton4 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents Shape3DButton4 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Shape3DButton5 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Shape3DButton6 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents MagneticPanel1 As JalveVex.Windows.Forms.Magnetic.MagneticPanel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MagneticGroupBox1 = New JalveVex.Windows.Forms.Magnetic.MagneticGroupBox
        Me.Shape3DButton1 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Shape3DButton2 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Shape3DButton3 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.ShadowButton1 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton2 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.MagneticPanel1 = New JalveVex.Windows.Forms.Magnetic.MagneticPanel
        Me.Shape3DButton4 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Shape3DButton5 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.Shape3DButton6 = New JalveVex.Windows.Forms.Magnetic.Shape3DButton
        Me.ShadowButton3 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ShadowButton4 = New JalveVex.Windows.Forms.Magnetic.ShadowButton
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.MagneticGroupBox1.SuspendLayout()
        Me.MagneticPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MagneticGroupBox1
        '
        Me.MagneticGroupBox1.AllowCollapse = True
        Me.MagneticGroupBox1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MagneticGroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.ShadowButton2, Me.ShadowButton1, Me.Shape3DButton3, Me.Shape3DButton2, Me.Shape3DButton1})
        Me.MagneticGroupBox1.ExpandSize = New System.Drawing.Size(208, 256)
        Me.MagneticGroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.MagneticGroupBox1.Name = "MagneticGroupBox1"
        Me.MagneticGroupBox1.Size = New System.Drawing.Size(208, 256)
        Me.MagneticGroupBox1.TabIndex = 0
        Me.MagneticGroupBox1.Text = "Group Box"
        '
        'Shape3DButton1
        '
        Me.Shape3DButton1.BackColor = System.Drawing.Color.Transparent
        Me.Shape3DButton1.FaceColor = System.Drawing.Color.LightSkyBlue
        Me.Shape3DButton1.Location = New System.Drawing.Point(16, 32)
        Me.Shape3DButton1.Name = "Shape3DButton1"
        Me.Shape3DButton1.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Ellipse
        Me.Shape3DButton1.Size = New System.Drawing.Size(176, 32)
        Me.Shape3DButton1.TabIndex = 0
        Me.Shape3DButton1.Text = "Ellipse"
        Me.Shape3DButton1.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Shape3DButton2
        '
        Me.Shape3DButton2.BackColor = System.Drawing.Color.Transparent
        Me.Shape3DButton2.FaceColor = System.Drawing.Color.PaleGreen
        Me.Shape3DButton2.Location = New System.Drawing.Point(16, 72)
        Me.Shape3DButton2.Name = "Shape3DButton2"
        Me.Shape3DButton2.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RoundedRectangle
        Me.Shape3DButton2.Size = New System.Drawing.Size(176, 32)
        Me.Shape3DButton2.TabIndex = 1
        Me.Shape3DButton2.Text = "Rounded"
        Me.Shape3DButton2.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Shape3DButton3
        '
        Me.Shape3DButton3.BackColor = System.Drawing.Color.Transparent
        Me.Shape3DButton3.FaceColor = System.Drawing.Color.Khaki
        Me.Shape3DButton3.Location = New System.Drawing.Point(16, 112)
        Me.Shape3DButton3.Name = "Shape3DButton3"
        Me.Shape3DButton3.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Octagon
        Me.Shape3DButton3.Size = New System.Drawing.Size(176, 32)
        Me.Shape3DButton3.TabIndex = 2
        Me.Shape3DButton3.Text = "Octagon"
        Me.Shape3DButton3.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton1
        '
        Me.ShadowButton1.BackColor = System.Drawing.Color.Transparent
        Me.ShadowButton1.FaceColor = System.Drawing.Color.White
        Me.ShadowButton1.ImageIndex = 0
        Me.ShadowButton1.ImageList = Me.ImageList1
        Me.ShadowButton1.Location = New System.Drawing.Point(16, 160)
        Me.ShadowButton1.Name = "ShadowButton1"
        Me.ShadowButton1.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Rectangle
        Me.ShadowButton1.Size = New System.Drawing.Size(176, 32)
        Me.ShadowButton1.TabIndex = 3
        Me.ShadowButton1.Text = "Shadow"
        Me.ShadowButton1.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton2
        '
        Me.ShadowButton2.BackColor = System.Drawing.Color.Transparent
        Me.ShadowButton2.FaceColor = System.Drawing.Color.Plum
        Me.ShadowButton2.Location = New System.Drawing.Point(16, 208)
        Me.ShadowButton2.Name = "ShadowButton2"
        Me.ShadowButton2.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Star5
        Me.ShadowButton2.Size = New System.Drawing.Size(176, 32)
        Me.ShadowButton2.TabIndex = 4
        Me.ShadowButton2.Text = "Star"
        Me.ShadowButton2.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'MagneticPanel1
        '
        Me.MagneticPanel1.AllowCollapse = True
        Me.MagneticPanel1.BackColor = System.Drawing.Color.Wheat
        Me.MagneticPanel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.ShadowButton4, Me.ShadowButton3, Me.Shape3DButton6, Me.Shape3DButton5, Me.Shape3DButton4})
        Me.MagneticPanel1.ExpandSize = New System.Drawing.Size(208, 256)
        Me.MagneticPanel1.Location = New System.Drawing.Point(224, 8)
        Me.MagneticPanel1.Name = "MagneticPanel1"
        Me.MagneticPanel1.Size = New System.Drawing.Size(208, 256)
        Me.MagneticPanel1.TabIndex = 1
        Me.MagneticPanel1.Text = "Panel"
        '
        'Shape3DButton4
        '
        Me.Shape3DButton4.BackColor = System.Drawing.Color.Transparent
        Me.Shape3DButton4.FaceColor = System.Drawing.Color.LightPink
        Me.Shape3DButton4.Location = New System.Drawing.Point(16, 32)
        Me.Shape3DButton4.Name = "Shape3DButton4"
        Me.Shape3DButton4.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Heart
        Me.Shape3DButton4.Size = New System.Drawing.Size(176, 32)
        Me.Shape3DButton4.TabIndex = 0
        Me.Shape3DButton4.Text = "Heart"
        Me.Shape3DButton4.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Shape3DButton5
        '
        Me.Shape3DButton5.BackColor = System.Drawing.Color.Transparent
        Me.Shape3DButton5.FaceColor = System.Drawing.Color.LightCyan
        Me.Shape3DButton5.Location = New System.Drawing.Point(16, 72)
        Me.Shape3DButton5.Name = "Shape3DButton5"
        Me.Shape3DButton5.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Lens
        Me.Shape3DButton5.Size = New System.Drawing.Size(176, 32)
        Me.Shape3DButton5.TabIndex = 1
        Me.Shape3DButton5.Text = "Lens"
        Me.Shape3DButton5.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'Shape3DButton6
        '
        Me.Shape3DButton6.BackColor = System.Drawing.Color.Transparent
        Me.Shape3DButton6.FaceColor = System.Drawing.Color.Bisque
        Me.Shape3DButton6.Location = New System.Drawing.Point(16, 112)
        Me.Shape3DButton6.Name = "Shape3DButton6"
        Me.Shape3DButton6.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.House
        Me.Shape3DButton6.Size = New System.Drawing.Size(176, 32)
        Me.Shape3DButton6.TabIndex = 2
        Me.Shape3DButton6.Text = "House"
        Me.Shape3DButton6.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton3
        '
        Me.ShadowButton3.BackColor = System.Drawing.Color.Transparent
        Me.ShadowButton3.FaceColor = System.Drawing.Color.White
        Me.ShadowButton3.ImageIndex = 0
        Me.ShadowButton3.ImageList = Me.ImageList1
        Me.ShadowButton3.Location = New System.Drawing.Point(16, 160)
        Me.ShadowButton3.Name = "ShadowButton3"
        Me.ShadowButton3.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.RoundedRectangle
        Me.ShadowButton3.Size = New System.Drawing.Size(176, 32)
        Me.ShadowButton3.TabIndex = 3
        Me.ShadowButton3.Text = "Shadow"
        Me.ShadowButton3.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ShadowButton4
        '
        Me.ShadowButton4.BackColor = System.Drawing.Color.Transparent
        Me.ShadowButton4.FaceColor = System.Drawing.Color.LightGreen
        Me.ShadowButton4.Location = New System.Drawing.Point(16, 208)
        Me.ShadowButton4.Name = "ShadowButton4"
        Me.ShadowButton4.Shape = JalveVex.Windows.Forms.Magnetic.ShapeKinds.Hexogon
        Me.ShadowButton4.Size = New System.Drawing.Size(176, 32)
        Me.ShadowButton4.TabIndex = 4
        Me.ShadowButton4.Text = "Hexagon"
        Me.ShadowButton4.Text3D = New JalveVex.Windows.Forms.Magnetic.Text3D(True, True, System.Drawing.Color.DarkGray, System.Drawing.Color.White)
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(440, 272)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.MagneticPanel1, Me.MagneticGroupBox1})
        Me.Name = "Form1"
        Me.Text = "Magnetic Transparency Demo"
        Me.MagneticGroupBox1.ResumeLayout(False)
        Me.MagneticPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
