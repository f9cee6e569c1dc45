Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user does. A dialog or a message box blocks the test's call,
''' so a timer on the same thread answers it: Answer acts on a form once it opens, and every
''' message box is noted in Messages and closed.
''' </summary>
Module Ui
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answers As New List(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
    Private WithEvents ticker As Timer

    Sub Answer(Of T As Form)(ByVal act As Action(Of T))
        answers.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(Function(f) TypeOf f Is T AndAlso f.Visible, Sub(f) act(CType(f, T))))
    End Sub

    Private Sub ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ticker.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.Close()
            Else
                Dim a = answers.FirstOrDefault(Function(p) p.Key(f))
                If a.Key IsNot Nothing Then
                    answers.Remove(a)
                    a.Value.Invoke(f)
                End If
            End If
        Next
    End Sub

    ''' <summary>Starts the program as Main does, with a new database made from the script and a language chosen.</summary>
    Sub Start(Optional ByVal language As String = "English")
        Quit()
        ' The test host's folder is not the program's: the database lies beside the tests.
        close_connect()
        File.Delete(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VaastuSyvavo.mdb"))
        MyConnection = Activator.CreateInstance(MyConnection.GetType(), connection.MyConnection.Replace(Application.StartupPath, AppDomain.CurrentDomain.BaseDirectory))
        Messages.Clear()
        ' A timer ticks on the thread that made it, and each test may run on another thread.
        ticker = New Timer With {.Interval = 50}
        Answer(Of Lng)(Sub(f)
                           f.ComboBox1.Text = language
                           f.btnOk.PerformClick()
                       End Sub)
        ticker.Start()
        Program.Forms.MDIParent2.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>The text of the first PDF that the PDF printer wrote after since and that holds mark; "" when none comes.</summary>
    Function PrintedText(ByVal since As Date, ByVal mark As String) As String
        Dim dir As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        For i As Integer = 1 To 60
            Threading.Thread.Sleep(500)
            If Directory.Exists(dir) Then
                For Each pdf As String In Directory.GetFiles(dir, "*.pdf")
                    If File.GetLastWriteTime(pdf) > since Then
                        Dim p As Process = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                        Dim text As String = p.StandardOutput.ReadToEnd()
                        p.WaitForExit()
                        If text.Contains(mark) Then Return text
                    End If
                Next
            End If
        Next
        Return ""
    End Function

    Sub Quit()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Close()
        Next
        answers.Clear()
        If ticker IsNot Nothing Then ticker.Dispose()
    End Sub
End Module
