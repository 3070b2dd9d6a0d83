Imports System.Reflection
Imports System.Windows.Forms

' Shared by the two demos' test projects.
Friend Module Nag

    ' Creates the form behind the About box: while it is open, a timer presses its OK button
    ' (the form's AcceptButton) as a user would.
    Public Function Behind(Of T)(ByVal create As Func(Of T)) As T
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

    Public Function Member(ByVal form As Form, ByVal name As String) As Object
        Return form.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form)
    End Function

End Module
