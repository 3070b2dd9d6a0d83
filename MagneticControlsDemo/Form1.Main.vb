' Declares the demo window as a Form subclass that is also the application's entry point. Main
' starts the Windows Forms message loop on a new Form1, so the process lasts as long as that
' window stays open. The class holds Friend WithEvents references to shaped, shadowed, 3-D and
' label buttons, radio buttons, group boxes, a panel and a tab page. Any method in the class can
' bind to these controls' events with a Handles clause.
Imports JalveVex.Windows.Forms.Magnetic
Imports JalveVex.Windows.Forms
Imports System.Drawing.Imaging

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for COM-based features such as the clipboard
    ''' and drag-and-drop, so Main carries STAThread.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        ' Run blocks until this form closes, and closing it ends the message loop so Main returns.
        System.Windows.Forms.Application.Run(New Form1)
    End Sub

#End Region

End Class
