' Checks the form's title and where each control sits: five buttons belong to the group box, five
' to the panel, and both containers sit directly on the form.
Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests

    <Fact>
    Public Sub EachDeclaredControlStandsOnTheForm()
        Dim form As MagneticTransparencyDemo.Form1 = Behind(Function() New MagneticTransparencyDemo.Form1())
        Assert.Equal("Magnetic Transparency Demo", form.Text)
        Dim group As Control = CType(Member(form, "MagneticGroupBox1"), Control)
        Dim panel As Control = CType(Member(form, "MagneticPanel1"), Control)
        Assert.Same(form, group.Parent)
        Assert.Same(form, panel.Parent)
        For Each name In {"Shape3DButton1", "Shape3DButton2", "Shape3DButton3", "ShadowButton1", "ShadowButton2"}
            Assert.Same(group, CType(Member(form, name), Control).Parent)
        Next
        For Each name In {"Shape3DButton4", "Shape3DButton5", "Shape3DButton6", "ShadowButton3", "ShadowButton4"}
            Assert.Same(panel, CType(Member(form, name), Control).Parent)
        Next
        ' Assert.Same compares references, so ShadowButton1 must hold the form's own ImageList
        ' instance, not a copy.
        Assert.Same(Member(form, "ImageList1"), CType(Member(form, "ShadowButton1"), JalveVex.Windows.Forms.Magnetic.ShadowButton).ImageList)
    End Sub

End Class
