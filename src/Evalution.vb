' Declares a Windows Form's controls, its disposal logic and a small block of per-form state. The
' constructor runs InitializeComponent, and Dispose releases the designer component container
' before the base form. The controls include combo boxes, text boxes, link labels, two split
' containers, picture boxes, a progress bar, a check box and buttons. The state is held in three
' one-row arrays of 18 slots and one Integer, which every instance method of the form can read and
' change.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Evalution
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Construction consists only of the InitializeComponent call, so any setup of fields or
    ''' controls added here has to come after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso short-circuits, so components is never touched when disposing is False or when
        ' no container was created, which avoids a NullReferenceException.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed on both paths, including when disposing is False, so the
        ' form's own resources are released even when the component container is skipped.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field rebinds its Handles-clause event handlers whenever a new control is
    ''' assigned, and until assignment a field holds Nothing with no handlers attached.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' The fields prefixed txt are ComboBox controls, not text boxes, so their values are read
    ''' through ComboBox members such as Text or SelectedItem.
    ''' </summary>
    Friend WithEvents txtMainGate As System.Windows.Forms.ComboBox
    Friend WithEvents txtKtn As System.Windows.Forms.ComboBox
    Friend WithEvents txtBdRm As System.Windows.Forms.ComboBox
    Friend WithEvents txtDngRm As System.Windows.Forms.ComboBox
    Friend WithEvents txtDrwngRm As System.Windows.Forms.ComboBox
    Friend WithEvents txtPujaRm As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtGstRm As System.Windows.Forms.ComboBox
    Friend WithEvents txtStdyRm As System.Windows.Forms.ComboBox
    Friend WithEvents txtStrngRm As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' ButtonShow is a true Button, unlike the many Button-numbered fields below, which are
    ''' declared as LinkLabel.
    ''' </summary>
    Friend WithEvents ButtonShow As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtTlt As System.Windows.Forms.ComboBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Tex_mGate As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button20 and the other Button-named fields are LinkLabel controls, so their clicks arrive
    ''' through LinkLabel events rather than through a Button.
    ''' </summary>
    Friend WithEvents Button20 As System.Windows.Forms.LinkLabel
    Friend WithEvents Tex_stron As System.Windows.Forms.TextBox
    Friend WithEvents Tex_bed As System.Windows.Forms.TextBox
    Friend WithEvents Button19 As System.Windows.Forms.LinkLabel
    Friend WithEvents Tex_guest As System.Windows.Forms.TextBox
    Friend WithEvents Tex_puja As System.Windows.Forms.TextBox
    Friend WithEvents Button18 As System.Windows.Forms.LinkLabel
    Friend WithEvents Tex_stud As System.Windows.Forms.TextBox
    Friend WithEvents Button17 As System.Windows.Forms.LinkLabel
    Friend WithEvents Tex_kit As System.Windows.Forms.TextBox
    Friend WithEvents Tex_dinn As System.Windows.Forms.TextBox
    Friend WithEvents Button16 As System.Windows.Forms.LinkLabel
    Friend WithEvents Tex_toil As System.Windows.Forms.TextBox
    Friend WithEvents Button15 As System.Windows.Forms.LinkLabel
    Friend WithEvents Tex_draw As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button14 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button10 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button4 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button5 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button9 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button11 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button6 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button13 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button12 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button7 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button8 As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TexResult As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' ProgressBar1 keeps its Value within its Minimum and Maximum range, and assigning a value
    ''' outside that range throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Tex_kit2 As System.Windows.Forms.TextBox
    Friend WithEvents btnk2 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnk22 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtKtn2 As System.Windows.Forms.ComboBox
    Friend WithEvents Tex_bed4 As System.Windows.Forms.TextBox
    Friend WithEvents Tex_bed3 As System.Windows.Forms.TextBox
    Friend WithEvents Tex_bed2 As System.Windows.Forms.TextBox
    Friend WithEvents Tex_Chld As System.Windows.Forms.TextBox
    Friend WithEvents btnChld11 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnb3 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnb2 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnb1 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnChld1 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnb33 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnb22 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnb11 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtchldRm As System.Windows.Forms.ComboBox
    Friend WithEvents txtBdRm4 As System.Windows.Forms.ComboBox
    Friend WithEvents txtBdRm3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtBdRm2 As System.Windows.Forms.ComboBox
    Friend WithEvents btnt33 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnt22 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnt11 As System.Windows.Forms.LinkLabel
    Friend WithEvents Tex_toil4 As System.Windows.Forms.TextBox
    Friend WithEvents Tex_toil3 As System.Windows.Forms.TextBox
    Friend WithEvents Tex_toil2 As System.Windows.Forms.TextBox
    Friend WithEvents btnt3 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnt2 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnt1 As System.Windows.Forms.LinkLabel
    Friend WithEvents txtTlt4 As System.Windows.Forms.ComboBox
    Friend WithEvents txtTlt3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtTlt2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button21 As System.Windows.Forms.Button
    ''' <summary>
    ''' CheckBox1 exposes its state through Checked and CheckState, and a change raises
    ''' CheckedChanged on any handler bound through this WithEvents field.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button22 As System.Windows.Forms.Button

    ''' <summary>
    ''' With bounds of 0 and 17, r has one row of 18 Integer slots, r(0, 0) through r(0, 17), all
    ''' starting at 0; for example, r(0, 18) or r(1, 0) throws IndexOutOfRangeException.
    ''' </summary>
    Dim r(0, 17) As Integer
    ''' <summary>
    ''' As a class-level Dim, avrg is a private Integer field that starts at 0 and cannot hold a
    ''' fractional part.
    ''' </summary>
    Dim avrg As Integer
    ''' <summary>
    ''' Array a has the same single-row, 18-column shape as r, so one index from 0 to 17 can address
    ''' matching slots in r, a and s together.
    ''' </summary>
    Dim a(0, 17) As Integer
    ''' <summary>
    ''' Unlike the Integer arrays, every element of s starts as Nothing rather than an empty string
    ''' until a value is assigned.
    ''' </summary>
    Dim s(0, 17) As String
End Class
