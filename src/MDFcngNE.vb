' Declares a Windows Forms window, marked as designer-generated, whose fields hold its labels,
' combo boxes, buttons, picture boxes, nested split containers, group boxes and printing
' components. The constructor runs InitializeComponent, which in the designer pattern creates and
' lays out these controls. Disposal tears down the components container first and then hands off
' to the base form's cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MDFcngNE
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these with WithEvents lets Handles clauses elsewhere in the class bind to their
    ''' events, and Friend exposes them to other code in the same assembly.
    ''' </summary>
    Friend WithEvents lTLT As System.Windows.Forms.Label
    Friend WithEvents lBD3 As System.Windows.Forms.Label
    Friend WithEvents lBD2 As System.Windows.Forms.Label
    Friend WithEvents lBD1 As System.Windows.Forms.Label
    Friend WithEvents lLvng As System.Windows.Forms.Label
    Friend WithEvents lStr2 As System.Windows.Forms.Label
    Friend WithEvents lOTS As System.Windows.Forms.Label
    Friend WithEvents lEnt As System.Windows.Forms.Label
    Friend WithEvents ltlt4 As System.Windows.Forms.Label
    Friend WithEvents lPlnt As System.Windows.Forms.Label
    Friend WithEvents lGA As System.Windows.Forms.Label
    Friend WithEvents lStOut As System.Windows.Forms.Label
    Friend WithEvents lFmly As System.Windows.Forms.Label
    Friend WithEvents lding2 As System.Windows.Forms.Label
    Friend WithEvents lStr3 As System.Windows.Forms.Label
    Friend WithEvents lDrsng2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The print dialog, print document and print preview dialog work as a set; WithEvents on
    ''' PrintDocument1 lets a handler for its PrintPage event draw each page for both printing and
    ''' preview.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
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
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lding As System.Windows.Forms.Label
    Friend WithEvents lGst As System.Windows.Forms.Label
    Friend WithEvents ltlt3 As System.Windows.Forms.Label
    Friend WithEvents ltlt2 As System.Windows.Forms.Label
    Friend WithEvents lRdng As System.Windows.Forms.Label
    Friend WithEvents lPryr As System.Windows.Forms.Label
    Friend WithEvents lDrsng As System.Windows.Forms.Label
    Friend WithEvents lStr As System.Windows.Forms.Label
    Friend WithEvents lKtn As System.Windows.Forms.Label
    Friend WithEvents lLBY As System.Windows.Forms.Label
    Friend WithEvents lDrng As System.Windows.Forms.Label
    Friend WithEvents lBd4 As System.Windows.Forms.Label
    Friend WithEvents lGst2 As System.Windows.Forms.Label
    Friend WithEvents lbrk As System.Windows.Forms.Label
    Friend WithEvents l2 As System.Windows.Forms.Label
    Friend WithEvents l1 As System.Windows.Forms.Label
    Friend WithEvents btnPrnt As System.Windows.Forms.Button
    Friend WithEvents btnPPrvw As System.Windows.Forms.Button
    Friend WithEvents btnExt As System.Windows.Forms.Button
    Friend WithEvents LFtr As System.Windows.Forms.Label
    Friend WithEvents lline As System.Windows.Forms.Label
    Friend WithEvents lftr2 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level declares Private instance fields, so strng starts as Nothing and lblLoc
    ''' as 0 until some code assigns them.
    ''' </summary>
    Dim strng As String
    Dim lblLoc As Integer

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor as non-user code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing, and AndAlso skips the call in that case; the disposing check
        ' keeps managed cleanup out of calls made with disposing set to False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This call runs whatever the value of disposing, so the base form's own cleanup is never
        ' skipped.
        MyBase.Dispose(disposing)
    End Sub
End Class
