' Declares the controls of a Windows Forms window as fields: tab pages, magnetic panels, one plain
' panel, and buttons of four library classes (Shape3DButton, ShadowButton, Push3DButton and
' ShapeButton). Every field is Friend WithEvents, so any code in the assembly can reach the
' control, and a Handles clause on a field binds to whatever object the field holds. No field gets
' a value here, so each is Nothing until an instance is assigned.
Imports JalveVex.Windows.Forms.Magnetic
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

End Class
