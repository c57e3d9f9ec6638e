' Declares the child controls of a Windows Forms UserControl (picture boxes, buttons, panels and
' labels) and a set of public Integer fields that other code can read and change. The control
' names and the field names share the suffixes 30, 50 and 70. No code in this class links a field
' to a control. The DesignerGenerated attribute marks the class as managed by the Windows Forms
' designer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CIV
    Inherits System.Windows.Forms.UserControl

    'Wird vom Windows Form-Designer benötigt.

    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Because these fields are declared WithEvents, any handler in the class written with a
    ''' Handles clause is attached when the field is assigned. It is detached again when the field
    ''' is reassigned, so handlers follow the current control instance. Friend visibility lets code
    ''' in the same assembly reach each control directly.
    ''' </summary>
    Friend WithEvents ButtonJ4CIV70 As System.Windows.Forms.Button
    Friend WithEvents ButtonJ4CIV50 As System.Windows.Forms.Button
    Friend WithEvents Panel58 As System.Windows.Forms.Panel
    Friend WithEvents LabelCIV70J4 As System.Windows.Forms.Label
    Friend WithEvents Panel59 As System.Windows.Forms.Panel
    Friend WithEvents LabelCIV50J4 As System.Windows.Forms.Label
    Friend WithEvents Panel60 As System.Windows.Forms.Panel
    Friend WithEvents LabelJ4CIV As System.Windows.Forms.Label
    Friend WithEvents ButtonJ4CIV30 As System.Windows.Forms.Button
    Friend WithEvents Panel61 As System.Windows.Forms.Panel
    Friend WithEvents LabelCIV30J4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonJ3CIV70 As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents ButtonJ3CIV50 As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Panel62 As System.Windows.Forms.Panel
    Friend WithEvents LabelCIV70J3 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Panel63 As System.Windows.Forms.Panel
    Friend WithEvents LabelCIV50J3 As System.Windows.Forms.Label
    Friend WithEvents Panel64 As System.Windows.Forms.Panel
    Friend WithEvents LabelJ3CIV As System.Windows.Forms.Label
    Friend WithEvents ButtonJ3CIV30 As System.Windows.Forms.Button
    Friend WithEvents Panel65 As System.Windows.Forms.Panel
    Friend WithEvents LabelCIV30J3 As System.Windows.Forms.Label
    Friend WithEvents LabelBJCIV3 As System.Windows.Forms.Label
    Friend WithEvents LabelBJCIV2 As System.Windows.Forms.Label
    Friend WithEvents LabelBJCIV1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelGTCIV As System.Windows.Forms.Panel
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonOPZXT70CIV As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ButtonOPZXT50CIV As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents LabelCIV70OPZXT As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel52 As System.Windows.Forms.Panel
    Friend WithEvents LabelCIV50OPZXT As System.Windows.Forms.Label
    Friend WithEvents Panel57 As System.Windows.Forms.Panel
    Friend WithEvents LabelGOPZXT As System.Windows.Forms.Label
    Friend WithEvents ButtonOPZXT30CIV As System.Windows.Forms.Button
    Friend WithEvents Panel66 As System.Windows.Forms.Panel
    Friend WithEvents LabelCIV30OPZXT As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label

    ''' <summary>
    ''' None of these Integer fields has an initializer, so each starts at 0 on every new CIV
    ''' instance and keeps whatever value is last written. The fields belong to each instance and
    ''' are not shared between controls.
    ''' </summary>
    Public cs130l As Integer
    Public cs150l As Integer
    Public cs170l As Integer
    Public cs230l As Integer
    Public cs250l As Integer
    Public cs270l As Integer
    Public cs330l As Integer
    Public cs350l As Integer
    Public cs370l As Integer
    Public cs430l As Integer
    Public cs450l As Integer
    Public cs470l As Integer
    Public cs530l As Integer
    Public cs550l As Integer
    Public cs570l As Integer

    ''' <summary>
    ''' The J1 to J5 fields come in three groups of five, one group per suffix 30, 50 and 70. This
    ''' mirrors the 30/50/70 naming of the buttons and labels above.
    ''' </summary>
    Public J1C30 As Integer
    Public J2C30 As Integer
    Public J3C30 As Integer
    Public J4C30 As Integer
    Public J5C30 As Integer

    Public J1C50 As Integer
    Public J2C50 As Integer
    Public J3C50 As Integer
    Public J4C50 As Integer
    Public J5C50 As Integer


    Public J1C70 As Integer
    Public J2C70 As Integer
    Public J3C70 As Integer
    Public J4C70 As Integer
    Public J5C70 As Integer

    ''' <summary>
    ''' Each of 30, 50 and 70 is paired here with 100000 and 1000000 in the names. Integer is a
    ''' signed 32-bit type with a maximum of 2,147,483,647. Under Visual Basic's default overflow
    ''' checking, assigning a larger computed result raises OverflowException.
    ''' </summary>
    Public sell30p100000 As Integer
    Public sell30p1000000 As Integer

    Public sell50p100000 As Integer
    Public sell50p1000000 As Integer
    Public sell70p100000 As Integer
    Public sell70p1000000 As Integer
    ''' <summary>
    ''' The suffixes 30, 50 and 70 match ButtonOPZXT30CIV, ButtonOPZXT50CIV and ButtonOPZXT70CIV and
    ''' their OPZXT labels. Like the other fields, these hold 0 until something assigns them.
    ''' </summary>
    Public OPZXT30 As Integer
    Public OPZXT50 As Integer
    Public OPZXT70 As Integer
End Class
