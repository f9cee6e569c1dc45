' The form's layout half: it declares the labels, buttons, combo boxes, picture boxes, split
' containers and printing components as WithEvents fields, so event handlers in other parts of
' this partial class can attach to them with Handles clauses. The constructor builds the controls
' through InitializeComponent, and Dispose releases the component container before handing off to
' the base Form. Two plain private fields, a string and an integer, hold state that is shared
' across the class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MDFcngw
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before any other code touches the control fields, because every
    ''' one of them is Nothing until it does.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' A disposing value of True means Dispose was called from code rather than from the
        ' finalizer, so only then is it correct to release managed components. The container can
        ' be Nothing if no component that needs one was ever added.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, even when components is Nothing, so the window handle and
        ' child controls are still released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind through Handles clauses, and assigning a new object to one of
    ''' these fields moves those handlers onto that object.
    ''' </summary>
    Friend WithEvents lRdng As System.Windows.Forms.Label
    Friend WithEvents lPryr As System.Windows.Forms.Label
    Friend WithEvents lDrsng As System.Windows.Forms.Label
    Friend WithEvents lStr As System.Windows.Forms.Label
    Friend WithEvents lKtn As System.Windows.Forms.Label
    Friend WithEvents lLBY As System.Windows.Forms.Label
    Friend WithEvents lDrng As System.Windows.Forms.Label
    Friend WithEvents lTLT As System.Windows.Forms.Label
    Friend WithEvents lBD3 As System.Windows.Forms.Label
    Friend WithEvents lBD2 As System.Windows.Forms.Label
    Friend WithEvents lBD1 As System.Windows.Forms.Label
    Friend WithEvents lLvng As System.Windows.Forms.Label
    Friend WithEvents lStr2 As System.Windows.Forms.Label
    Friend WithEvents lOTS As System.Windows.Forms.Label
    Friend WithEvents lEnt As System.Windows.Forms.Label
    ''' <summary>
    ''' PrintDocument raises PrintPage for each page it draws, both when printing and when
    ''' previewing. The two dialogs are components rather than controls, so they are not placed on
    ''' the form's surface.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents btnPPrvw As System.Windows.Forms.Button
    Friend WithEvents btnExt As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    ''' <summary>
    ''' Each SplitContainer holds two panels, and other split containers can be nested inside those
    ''' panels.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbBdRm As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ch As System.Windows.Forms.ComboBox
    Friend WithEvents cw As System.Windows.Forms.ComboBox
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lUnClr As System.Windows.Forms.Label
    Friend WithEvents lAbtUs As System.Windows.Forms.Label
    Friend WithEvents lClr As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LAdd As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lName As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lding As System.Windows.Forms.Label
    Friend WithEvents lGst As System.Windows.Forms.Label
    Friend WithEvents ltlt3 As System.Windows.Forms.Label
    Friend WithEvents ltlt2 As System.Windows.Forms.Label
    Friend WithEvents ltlt4 As System.Windows.Forms.Label
    Friend WithEvents lPlnt As System.Windows.Forms.Label
    Friend WithEvents lGA As System.Windows.Forms.Label
    Friend WithEvents lStOut As System.Windows.Forms.Label
    Friend WithEvents lFmly As System.Windows.Forms.Label
    Friend WithEvents lding2 As System.Windows.Forms.Label
    Friend WithEvents btnPrnt As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents lStr3 As System.Windows.Forms.Label
    Friend WithEvents lBd4 As System.Windows.Forms.Label
    Friend WithEvents lDrsng2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LFtr As System.Windows.Forms.Label
    Friend WithEvents lline As System.Windows.Forms.Label
    Friend WithEvents lftr2 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level makes these fields Private. They are not designer controls: strng starts
    ''' as Nothing and lblLoc starts at 0.
    ''' </summary>
    Dim strng As String
    Dim lblLoc As Integer
End Class
