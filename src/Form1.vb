<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ButtonWIDD2CZ As System.Windows.Forms.Button
    Friend WithEvents ButtonWIDD2E As System.Windows.Forms.Button
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents LabelWIDD1 As System.Windows.Forms.Label
    Friend WithEvents ButtonWIDD1CZ As System.Windows.Forms.Button
    Friend WithEvents ButtonWIDD1E As System.Windows.Forms.Button
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxGB3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxGB2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxGB1 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' This defaults to Nothing, not an empty string. In Visual Basic a comparison such as
    ''' accountname = "" is True for Nothing as well, but calling a method on it, such as Trim or
    ''' Length, throws until a value is assigned.
    ''' </summary>
    Public accountname As String

    ''' <summary>
    ''' Both start at 0 when the form is created. As plain Integers they carry no range of their
    ''' own, so any code that writes them must keep them within whatever range it needs.
    ''' </summary>
    Public stunde As Integer
    Public minute As Integer

    'Radio

    'EP-Bereich
    Public cz As Integer
    ''' <summary>
    ''' This is the only Double in this block. Fractional sums are not exact, for example 0.1 + 0.2
    ''' gives 0.30000000000000004. Compare against a tolerance, or round before displaying or
    ''' testing for equality.
    ''' </summary>
    Public traffic As Double
    ''' <summary>
    ''' These counters are 32-bit Integers, so the largest value is 2,147,483,647. With Visual
    ''' Basic's default overflow checking, adding 1 to that throws OverflowException instead of
    ''' wrapping. They also accept negative values, and nothing in this class keeps one from going
    ''' below 0.
    ''' </summary>
    Public euryp As Integer
    Public eypom As Integer
    Public treue As Integer
    Public quarz As Integer
    Public endd As Integer
    Public macht As Integer
    Public ei As Integer
    Public lifes As Integer
    Public kri As Integer
    Public OPZXT As Integer

    'Jokers
    Public joker1 As Integer
    ''' <summary>
    ''' All five start at 0 when the form is created. As instance fields they hold their values only
    ''' for the lifetime of this form object.
    ''' </summary>
    Public joker2 As Integer
    Public joker3 As Integer
    Public joker4 As Integer
    Public joker5 As Integer

    'Verkauf / Kauf
    Public seller As Integer
    ''' <summary>
    ''' Like the counters above, these are 32-bit Integers that start at 0. They overflow at
    ''' 2,147,483,647 under the default checking.
    ''' </summary>
    Public cs1 As Integer
    Public cs2 As Integer
    Public cs3 As Integer
    Public cs4 As Integer
    Public cs5 As Integer

    'Direct EP-O-MAT
    ''' <summary>
    ''' Both strings start as Nothing, unlike eurypom, which starts at 0. Calling a string method on
    ''' either one before it is assigned throws NullReferenceException.
    ''' </summary>
    Public eurypoms As String
    Public eurypoms2 As String

    'Ausgabe vom EPOMAT und EP-Bereich
    '--Check
    '--Spende
    Public czspende As Integer
End Class
