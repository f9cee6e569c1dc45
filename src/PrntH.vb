''' <summary>
''' The remedy report in Hindi: PrntE with the Hindi columns (AbtH, HData) in a Devanagari font.
''' </summary>
Public Class PrntH
    Inherits PrntE

    Public Sub New()
        MyBase.New()
        Column1.DataPropertyName = "AbtH" : Column1.HeaderText = "कक्ष"
        Column2.DataPropertyName = "HData" : Column2.HeaderText = "उपाय"
        Column3.DataPropertyName = "HData" : Column3.HeaderText = "अन्य उपाय"
        DataGridView1.DefaultCellStyle.Font = New Font("Mangal", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        DataGridView2.DefaultCellStyle.Font = DataGridView1.DefaultCellStyle.Font
        DataGridView1.RowTemplate.Height = 30
        DataGridView2.RowTemplate.Height = 30
    End Sub
End Class
