' Declares the controls of a Windows Forms window as fields: tab pages, magnetic panels, one plain
' panel, and buttons of four library classes (Shape3DButton, ShadowButton, Push3DButton and
' ShapeButton). Every field is Friend WithEvents, so any code in the assembly can reach the
' control, and a Handles clause on a field binds to whatever object the field holds. No field gets
' a value here, so each is Nothing until an instance is assigned.
' Declares the fields of the demo's main window, which is a Form. Each field holds one control: an
' image list, a tab control with its pages, and styled buttons, panels, group boxes and radio
' buttons from the JalveVex.Windows.Forms.Magnetic library. Every field is Friend WithEvents, so a
' method with a Handles clause on one of these fields receives that control's events, and any code
' in the same assembly can reach the control through its field. The declarations here only reserve
' typed slots. Each field stays Nothing until an instance is assigned, so touching a member before
' then raises a NullReferenceException.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' An ImageList only stores images. Controls show them when their image list and index or key
    ''' properties refer to it, so removing this field means unhooking those references first.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' The tab control holds the pages declared below. A page appears only once it is in the
    ''' control's TabPages collection, and the page's order in that collection, not the number in
    ''' its name, decides where its tab sits.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Page fields carry WithEvents like the rest. Assigning a new instance to such a field
    ''' detaches its Handles handlers from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage

    ''' <summary>
    ''' Every type name is fully qualified, so the file needs no Imports line. Renaming any of these
    ''' fields means updating each Handles clause that names it, or the project stops compiling.
    ''' </summary>
    Friend WithEvents Push3DButton6 As JalveVex.Windows.Forms.Magnetic.Push3DButton
    Friend WithEvents Push3DButton5 As JalveVex.Windows.Forms.Magnetic.Push3DButton
    Friend WithEvents Push3DButton4 As JalveVex.Windows.Forms.Magnetic.Push3DButton
    Friend WithEvents Push3DButton3 As JalveVex.Windows.Forms.Magnetic.Push3DButton
    Friend WithEvents Push3DButton2 As JalveVex.Windows.Forms.Magnetic.Push3DButton
    Friend WithEvents Push3DButton1 As JalveVex.Windows.Forms.Magnetic.Push3DButton
    ''' <summary>
    ''' The fields named Round3DButton are typed Shape3DButton, not a separate round type. Whatever
    ''' makes them round has to come from Shape3DButton's own properties, and any code that handles
    ''' them works with the Shape3DButton members.
    ''' </summary>
    Friend WithEvents Round3DButton8 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Round3DButton7 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Round3DButton6 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Round3DButton5 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Round3DButton4 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Round3DButton3 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Round3DButton2 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Round3DButton1 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    ''' <summary>
    ''' MagneticPanel fields are containers. Controls placed on a panel belong to the panel's
    ''' Controls collection, so moving or hiding the panel moves or hides them too.
    ''' </summary>
    Friend WithEvents MagneticPanel14 As JalveVex.Windows.Forms.Magnetic.MagneticPanel
    Friend WithEvents MagneticPanel13 As JalveVex.Windows.Forms.Magnetic.MagneticPanel
    Friend WithEvents MagneticPanel12 As JalveVex.Windows.Forms.Magnetic.MagneticPanel
    Friend WithEvents MagneticPanel11 As JalveVex.Windows.Forms.Magnetic.MagneticPanel
    Friend WithEvents MagneticPanel10 As JalveVex.Windows.Forms.Magnetic.MagneticPanel
    Friend WithEvents MagneticPanel9 As JalveVex.Windows.Forms.Magnetic.MagneticPanel
    Friend WithEvents MagneticPanel8 As JalveVex.Windows.Forms.Magnetic.MagneticPanel
    Friend WithEvents MagneticPanel7 As JalveVex.Windows.Forms.Magnetic.MagneticPanel
    Friend WithEvents MagneticPanel6 As JalveVex.Windows.Forms.Magnetic.MagneticPanel
    Friend WithEvents MagneticPanel5 As JalveVex.Windows.Forms.Magnetic.MagneticPanel
    Friend WithEvents MagneticPanel4 As JalveVex.Windows.Forms.Magnetic.MagneticPanel
    Friend WithEvents MagneticPanel3 As JalveVex.Windows.Forms.Magnetic.MagneticPanel
    Friend WithEvents MagneticPanel2 As JalveVex.Windows.Forms.Magnetic.MagneticPanel
    Friend WithEvents MagneticPanel1 As JalveVex.Windows.Forms.Magnetic.MagneticPanel
    ''' <summary>
    ''' These two page fields are declared in descending number order. Declaration order here has no
    ''' effect on the order of the tabs.
    ''' </summary>
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Push3DButton fields are spread across the file rather than grouped. Find one by its name,
    ''' not by its position among the declarations.
    ''' </summary>
    Friend WithEvents Push3DButton8 As JalveVex.Windows.Forms.Magnetic.Push3DButton
    Friend WithEvents Round3DButton9 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Round3DButton10 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Round3DButton11 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Round3DButton12 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Round3DButton13 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Round3DButton14 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Push3DButton9 As JalveVex.Windows.Forms.Magnetic.Push3DButton
    ''' <summary>
    ''' These Shape3DButton fields share a type with the Round3DButton fields above, so the same
    ''' handler signature and properties apply to both groups.
    ''' </summary>
    Friend WithEvents Shape3DButton6 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Shape3DButton5 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Shape3DButton4 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Shape3DButton3 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Shape3DButton2 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Shape3DButton1 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    ''' <summary>
    ''' Panel1 is the standard Windows Forms Panel, not a MagneticPanel. It lacks any styling
    ''' members the Magnetic panels add, so code that treats all panels alike has to allow for both
    ''' types.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' ShadowButton is its own type in the library, separate from Push3DButton and Shape3DButton. A
    ''' handler written for one of those types does not accept a ShadowButton sender unless it takes
    ''' a common base type such as Control.
    ''' </summary>
    Friend WithEvents ShadowButton33 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents Push3DButton17 As JalveVex.Windows.Forms.Magnetic.Push3DButton
    Friend WithEvents ShadowButton32 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton31 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton30 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton29 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents Push3DButton16 As JalveVex.Windows.Forms.Magnetic.Push3DButton
    Friend WithEvents Push3DButton15 As JalveVex.Windows.Forms.Magnetic.Push3DButton
    Friend WithEvents Round3DButton23 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Round3DButton22 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Round3DButton21 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Round3DButton20 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Round3DButton19 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Round3DButton18 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Round3DButton17 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents Round3DButton16 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    Friend WithEvents ShadowButton28 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton27 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton26 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    ''' <summary>
    ''' LabelButton is a further button type. It is the only field here declared with this type.
    ''' </summary>
    Friend WithEvents LabelButton1 As JalveVex.Windows.Forms.Magnetic.LabelButton
    Friend WithEvents ShadowButton25 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton24 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton23 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton22 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton21 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton20 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    ''' <summary>
    ''' RadioButton is written with the full Magnetic namespace. Without it, the name could bind to
    ''' System.Windows.Forms.RadioButton, which is a different type with its own members.
    ''' </summary>
    Friend WithEvents RadioButton27 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents RadioButton26 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents RadioButton25 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents RadioButton24 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents RadioButton23 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents RadioButton4 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents RadioButton3 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents RadioButton2 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents RadioButton1 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents ShadowButton16 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    ''' <summary>
    ''' ShapeButton and Shape3DButton are distinct types despite the similar names. Changing a field
    ''' between them changes which properties and events the rest of the code can use.
    ''' </summary>
    Friend WithEvents ShapeButton17 As JalveVex.Windows.Forms.Magnetic.ShapeButton
    Friend WithEvents Push3DButton14 As JalveVex.Windows.Forms.Magnetic.Push3DButton
    Friend WithEvents Round3DButton15 As JalveVex.Windows.Forms.Magnetic.Shape3DButton
    ''' <summary>
    ''' A MagneticGroupBox is a container with a caption. Radio buttons or push buttons placed in
    ''' one become children of that box, not of the page.
    ''' </summary>
    Friend WithEvents MagneticGroupBox8 As JalveVex.Windows.Forms.Magnetic.MagneticGroupBox
    Friend WithEvents MagneticGroupBox1 As JalveVex.Windows.Forms.Magnetic.MagneticGroupBox
    ''' <summary>
    ''' MagneticPanel16 and MagneticPanel15 are declared in the middle of the group box fields.
    ''' Their place in the file says nothing about which container holds them.
    ''' </summary>
    Friend WithEvents MagneticPanel16 As JalveVex.Windows.Forms.Magnetic.MagneticPanel
    Friend WithEvents RadioButton22 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents RadioButton21 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents RadioButton20 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents MagneticGroupBox7 As JalveVex.Windows.Forms.Magnetic.MagneticGroupBox
    Friend WithEvents RadioButton19 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents RadioButton18 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents RadioButton17 As JalveVex.Windows.Forms.Magnetic.RadioButton
    ''' <summary>
    ''' Push3DButton fields are interleaved with the radio buttons and group boxes here. Because of
    ''' this, a button that sits beside a set of radio buttons on screen may be declared next to
    ''' them as well.
    ''' </summary>
    Friend WithEvents Push3DButton10 As JalveVex.Windows.Forms.Magnetic.Push3DButton
    Friend WithEvents MagneticGroupBox6 As JalveVex.Windows.Forms.Magnetic.MagneticGroupBox
    Friend WithEvents Push3DButton11 As JalveVex.Windows.Forms.Magnetic.Push3DButton
    Friend WithEvents RadioButton16 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents RadioButton15 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents RadioButton14 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents MagneticGroupBox5 As JalveVex.Windows.Forms.Magnetic.MagneticGroupBox
    Friend WithEvents RadioButton13 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents Push3DButton12 As JalveVex.Windows.Forms.Magnetic.Push3DButton
    Friend WithEvents RadioButton12 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents RadioButton11 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents MagneticGroupBox4 As JalveVex.Windows.Forms.Magnetic.MagneticGroupBox
    Friend WithEvents Push3DButton13 As JalveVex.Windows.Forms.Magnetic.Push3DButton
    Friend WithEvents RadioButton10 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents RadioButton9 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents RadioButton8 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents MagneticGroupBox3 As JalveVex.Windows.Forms.Magnetic.MagneticGroupBox
    Friend WithEvents MagneticPanel15 As JalveVex.Windows.Forms.Magnetic.MagneticPanel
    Friend WithEvents RadioButton7 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents RadioButton6 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents RadioButton5 As JalveVex.Windows.Forms.Magnetic.RadioButton
    Friend WithEvents ShapeButton1 As JalveVex.Windows.Forms.Magnetic.ShapeButton
    Friend WithEvents MagneticGroupBox2 As JalveVex.Windows.Forms.Magnetic.MagneticGroupBox
    ''' <summary>
    ''' TabPage7 is declared among the shadow and shape button fields. Whether a page shows at all,
    ''' and in which slot, depends only on the tab control's collection.
    ''' </summary>
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents ShadowButton19 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton18 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShapeButton2 As JalveVex.Windows.Forms.Magnetic.ShapeButton
    Friend WithEvents ShadowButton17 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton15 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton14 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    ''' <summary>
    ''' ShapeButton fields are numbered out of order throughout this group. Rely on a name when
    ''' wiring a handler, never on sequence.
    ''' </summary>
    Friend WithEvents ShapeButton16 As JalveVex.Windows.Forms.Magnetic.ShapeButton
    Friend WithEvents ShapeButton3 As JalveVex.Windows.Forms.Magnetic.ShapeButton
    Friend WithEvents ShadowButton13 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton12 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents Push3DButton7 As JalveVex.Windows.Forms.Magnetic.Push3DButton
    Friend WithEvents ShadowButton11 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton10 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShapeButton4 As JalveVex.Windows.Forms.Magnetic.ShapeButton
    Friend WithEvents ShadowButton9 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton8 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton7 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShapeButton5 As JalveVex.Windows.Forms.Magnetic.ShapeButton
    Friend WithEvents ShadowButton6 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton5 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton4 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShapeButton6 As JalveVex.Windows.Forms.Magnetic.ShapeButton
    Friend WithEvents ShadowButton3 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton2 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShadowButton1 As JalveVex.Windows.Forms.Magnetic.ShadowButton
    Friend WithEvents ShapeButton7 As JalveVex.Windows.Forms.Magnetic.ShapeButton
    ''' <summary>
    ''' ShapeButton15 down to ShapeButton8 are declared together. Renaming or removing any of them
    ''' still has to follow the Handles rule above.
    ''' </summary>
    Friend WithEvents ShapeButton15 As JalveVex.Windows.Forms.Magnetic.ShapeButton
    Friend WithEvents ShapeButton14 As JalveVex.Windows.Forms.Magnetic.ShapeButton
    Friend WithEvents ShapeButton13 As JalveVex.Windows.Forms.Magnetic.ShapeButton
    Friend WithEvents ShapeButton8 As JalveVex.Windows.Forms.Magnetic.ShapeButton
    Friend WithEvents ShapeButton12 As JalveVex.Windows.Forms.Magnetic.ShapeButton
    Friend WithEvents ShapeButton11 As JalveVex.Windows.Forms.Magnetic.ShapeButton
    Friend WithEvents ShapeButton10 As JalveVex.Windows.Forms.Magnetic.ShapeButton
    Friend WithEvents ShapeButton9 As JalveVex.Windows.Forms.Magnetic.ShapeButton

    ''' <summary>
    ''' The components field is typed IContainer, which is disposable. Components added to it can
    ''' therefore be disposed together by disposing the container, instead of one by one.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

End Class
