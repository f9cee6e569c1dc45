<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MDFcngNW
    Inherits System.Windows.Forms.Form

    Dim strng As String
    Dim lblLoc As Int32

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LAdd As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lClr As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lName As System.Windows.Forms.Label
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lUnClr As System.Windows.Forms.Label
    Friend WithEvents lAbtUs As System.Windows.Forms.Label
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
    Friend WithEvents lBd4 As System.Windows.Forms.Label
    Friend WithEvents lGst2 As System.Windows.Forms.Label
    Friend WithEvents lbrk As System.Windows.Forms.Label
    Friend WithEvents l2 As System.Windows.Forms.Label
    Friend WithEvents l1 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnPrnt As System.Windows.Forms.Button
    Friend WithEvents btnPPrvw As System.Windows.Forms.Button
    Friend WithEvents btnExt As System.Windows.Forms.Button
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ch As System.Windows.Forms.ComboBox
    Friend WithEvents cbBdRm As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents cw As System.Windows.Forms.ComboBox
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents LFtr As System.Windows.Forms.Label
    Friend WithEvents lline As System.Windows.Forms.Label
    Friend WithEvents lftr2 As System.Windows.Forms.Label
End Class
