''' <summary>
''' Checks the shared database connection. A reader opened earlier keeps working across later
''' updates and counts. Unquoted yes and no act as Boolean values, while quoted ones stay text.
''' </summary>
Public Class OleDbStandInTests
    Implements IDisposable

    <Fact>
    Sub JetSqlRunsWhileReadersStayOpenOnTheSharedConnection()
        Start()
        ' Introduction's reader stays open; the UPDATE closes the connection, the count opens it again.
        executereader("Select * from AboutVaastu where ID=1")
        Dim open As Object = MyReader
        executenonquery("Update R_HE set EData='Remedy',Stts=yes Where ID= 2")
        Assert.Equal(1, execute_scalar("Select count(*) from R_HE where Stts=yes and ID<19"))
        executenonquery("Update r_he set stts=No Where ID= 2")
        Assert.Equal(0, execute_scalar("Select count(*) from R_HE where Stts=yes and ID<19"))
        ' The reader opened before both updates still yields ID 1's row, so reopening the shared
        ' connection leaves it readable.
        Assert.True(open.Read())
        Assert.StartsWith("Vaastu Shastra", open("intro"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Sub QuotedYesAndNoStayText()
        Start()
        executenonquery("Update R_HE set EData='no, yes',Stts=yes Where ID= 3")
        ' The stored text 'no, yes' is found by 'NO, YES', so this text comparison ignores case.
        executereader("select * from R_HE where EData='NO, YES' and Stts=yes")
        Assert.True(MyReader.Read())
        Assert.Equal("no, yes", MyReader("EData"))
        Assert.Equal(True, MyReader("Stts"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Quit()
    End Sub
End Class
