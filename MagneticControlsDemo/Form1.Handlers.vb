' Maps each of six 3D buttons to one page of TabControl1 by setting its zero-based SelectedIndex,
' so the buttons act as page tabs; the radio button and shape button handlers are wired up but
' empty.
Imports JalveVex.Windows.Forms.Magnetic
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms




Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    Private Sub RadioButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.Click

    End Sub

    Private Sub ShapeButton17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShapeButton17.Click

    End Sub

    ''' <summary>
    ''' Index is zero-based: button 1 selects the first page, and button N selects index N - 1.
    ''' </summary>
    Private Sub Shape3DButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shape3DButton1.Click
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub Shape3DButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shape3DButton2.Click
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub Shape3DButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shape3DButton3.Click
        TabControl1.SelectedIndex = 2
    End Sub

    Private Sub Shape3DButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shape3DButton4.Click
        TabControl1.SelectedIndex = 3
    End Sub

    Private Sub Shape3DButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shape3DButton5.Click
        TabControl1.SelectedIndex = 4
    End Sub

    Private Sub Shape3DButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shape3DButton6.Click
        ' Highest index used here, so a six-page control shows its last page.
        TabControl1.SelectedIndex = 5
    End Sub


#End Region

End Class
