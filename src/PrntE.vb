Imports System.Data.OleDb
''' <summary>
''' The remedy report in English: the rooms whose remedy is marked (R_HE Stts = yes), then the
''' other remedies when Evalution's CheckBox1 marked them (OtrRmdy stts = yes). PrntH is this
''' form with the Hindi columns.
''' </summary>
Public Class PrntE

    ' The report's lines for the printer, and the first line that the next page prints.
    Dim lines As New List(Of String)
    Dim ln As Integer

    Private Sub PrntE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            open_connect()
            MyAdapter = New OleDbDataAdapter
            MyAdapter.SelectCommand = New OleDbCommand("Select * from R_HE where Stts=yes and ID<19 order by ID", MyConnection)
            MyAdapter.Fill(DataSet1.R_HE)
            MyAdapter.SelectCommand = New OleDbCommand("Select * from OtrRmdy where stts=yes order by ID", MyConnection)
            MyAdapter.Fill(DataSet1.OtrRmdy)
            close_connect()
            DataGridView2.Visible = DataSet1.OtrRmdy.Count > 0
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            lines.Clear()
            lines.Add(Label1.Text)
            For Each rw As DataGridViewRow In DataGridView1.Rows
                lines.Add(rw.Cells(0).Value & ": " & rw.Cells(1).Value)
            Next
            If DataGridView2.Visible Then
                lines.Add(Column3.HeaderText)
                For Each rw As DataGridViewRow In DataGridView2.Rows
                    lines.Add(rw.Cells(0).Value)
                Next
            End If
            ln = 0
            ' The default printer prints it.
            PrintDocument1.Print()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The page is drawn in points (the margins come in hundredths of an inch).
        e.Graphics.PageUnit = GraphicsUnit.Point
        Dim m As New RectangleF(e.MarginBounds.X * 0.72!, e.MarginBounds.Y * 0.72!, e.MarginBounds.Width * 0.72!, e.MarginBounds.Height * 0.72!)
        Dim y As Single = m.Top
        Dim h As Single
        ' Each line wraps within the margins; a line that does not fit starts the next page.
        Do While ln < lines.Count
            h = e.Graphics.MeasureString(lines(ln), DataGridView1.DefaultCellStyle.Font, CInt(m.Width)).Height + 6
            If y + h > m.Bottom And y > m.Top Then
                e.HasMorePages = True
                Exit Sub
            End If
            e.Graphics.DrawString(lines(ln), DataGridView1.DefaultCellStyle.Font, Brushes.Black, New RectangleF(m.Left, y, m.Width, h))
            y = y + h
            ln = ln + 1
        Loop
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
