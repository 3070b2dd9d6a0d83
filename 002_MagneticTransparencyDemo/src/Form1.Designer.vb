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

End Class
