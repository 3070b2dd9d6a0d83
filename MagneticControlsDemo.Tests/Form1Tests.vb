' Checks that two of the form's 3D shape buttons switch the tab control to their own page when
' clicked. The form is built through Behind so the About box closes itself, and controls are
' fetched by name through Member.
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests

    ''' <summary>
    ''' Invokes the control's non-public handler that takes one MouseEventArgs, as real input would;
    ''' an unknown name makes GetMethod return Nothing, so Invoke throws.
    ''' </summary>
    Private Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As MouseEventArgs)
        c.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(MouseEventArgs)}, Nothing).Invoke(c, {e})
    End Sub

    <Fact>
    Public Sub ShapeButtonsSelectTheirTabPage()
        Dim form As MagneticControlsDemo.Form1 = Behind(Function() New MagneticControlsDemo.Form1())
        Assert.Equal("Magnetic Controls Demo", form.Text)
        Dim tabs As TabControl = CType(Member(form, "TabControl1"), TabControl)
        ' Each pair is a button name and its expected zero-based tab index, so Shape3DButton6
        ' should select the sixth page.
        For Each pair In {Tuple.Create("Shape3DButton3", 2), Tuple.Create("Shape3DButton6", 5)}
            Dim button As Control = CType(Member(form, pair.Item1), Control)
            ' Press and release at (5, 5) inside the button make one full left click.
            Raise(button, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            Raise(button, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            Assert.Equal(pair.Item2, tabs.SelectedIndex)
        Next
    End Sub

End Class
