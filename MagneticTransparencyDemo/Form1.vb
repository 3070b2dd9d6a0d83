' Constructs the demo form, running the designer-generated setup only after the base form is
' initialized.
Imports JalveVex.Windows.Forms.Magnetic
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

End Class
