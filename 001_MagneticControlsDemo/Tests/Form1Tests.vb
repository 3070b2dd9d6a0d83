Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests

    ' Creates the form behind the About box: while it is open, a timer presses its OK button
    ' (the form's AcceptButton) as a user would.
    Private Shared Function Behind(Of T)(ByVal create As Func(Of T)) As T
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.GetType().Name = "AboutForm" AndAlso f.Visible Then
                                           f.AcceptButton.PerformClick()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            Return create()
        Finally
            timer.Dispose()
        End Try
    End Function

    Private Shared Function Member(ByVal form As Form, ByVal name As String) As Object
        Return form.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form)
    End Function

    Private Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As MouseEventArgs)
        c.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(MouseEventArgs)}, Nothing).Invoke(c, {e})
    End Sub

    <Fact>
    Public Sub ShapeButtonsSelectTheirTabPage()
        Dim form As MagneticControlsDemo.Form1 = Behind(Function() New MagneticControlsDemo.Form1())
        Assert.Equal("Magnetic Controls Demo", form.Text)
        Dim tabs As TabControl = CType(Member(form, "TabControl1"), TabControl)
        For Each pair In {Tuple.Create("Shape3DButton3", 2), Tuple.Create("Shape3DButton6", 5)}
            Dim button As Control = CType(Member(form, pair.Item1), Control)
            Raise(button, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            Raise(button, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            Assert.Equal(pair.Item2, tabs.SelectedIndex)
        Next
    End Sub

End Class
