' Windows form that turns a typed code and a chosen date into single-digit numbers, then shows
' matching number and colour text for the date's number. Button1, or leaving TextBox1, runs
' CheckNN. CheckNN validates the text and adds a value for each character into lky_no. Then test
' reduces the picker's day of month into b_no, and test1 reduces lky_no into lno. If the text
' passed and both numbers are positive, check picks one of com_1 to com_9 by b_no; that routine
' fills TextBox4 and TextBox5 and sets min from lno, which check shows in TextBox3. TextBox1 uses
' "0" to mean empty, set by Button2 and when an empty box loses focus.
Option Explicit On
Public Class CheckHousePlot
    ''' <summary>
    ''' Set True by CheckNN for non-empty text with no rejected character; test1 calls check only
    ''' while it is True.
    ''' </summary>
    Dim nm As Boolean
    Dim rslt As Boolean = False
    Dim fnt1, b_n, N, f, re, head4, head2, lng, name_ok As Object
    Dim head1, head3, shw1, min, u, lnum, fnt As Object
    Dim tt As Object
    Dim ttx As String
    ''' <summary>
    ''' lky_no holds the character total from CheckNN, b_no the date number from test, and lno the
    ''' reduced total from test1. They are Object, so the arithmetic and comparisons on them are
    ''' late-bound.
    ''' </summary>
    Dim sz1, DC, X, lky_no, b_no, lky_ch, Y, sz, lno As Object
    Dim tti As Short
    Dim dob2, dob, dob1, td As Object
    Dim td1 As Date

    ''' <summary>
    ''' Reduces lky_no to lno by adding its decimal digits and, if that sum is 10 or more, adding
    ''' its digits once more; 47 gives 4+7=11, then 1+1=2. Totals below 10 pass through unchanged.
    ''' </summary>
    Private Sub test1()
        Dim sp_ch As Short
        Try
            ' CShort throws for totals outside the Short range; the Catch shows the message and
            ' check is not reached.
            sp_ch = CShort(lky_no)
            If sp_ch >= 10 Then
                If sp_ch >= 100 Then
                    lno = Val(Mid(CStr(sp_ch), 1, 1)) + Val(Mid(CStr(sp_ch), 2, 1)) + Val(Mid(CStr(sp_ch), 3, 1))
                    If lno >= 10 Then
                        lno = Val(Mid(CStr(lno), 1, 1)) + Val(Mid(CStr(lno), 2, 1))
                    End If
                Else
                    lno = Val(Mid(CStr(sp_ch), 1, 1)) + Val(Mid(CStr(sp_ch), 2, 1))
                    If lno >= 10 Then
                        lno = Val(Mid(CStr(lno), 1, 1)) + Val(Mid(CStr(lno), 2, 1))
                    End If
                End If
            Else
                lno = sp_ch
            End If
            ' check runs only when CheckNN found no rejected character, DC is still the 0 that
            ' CheckNN set, and both reduced numbers are positive. Text made only of symbols and
            ' zeros gives lno 0, so TextBox3 is left as it was.
            If DC = 0 And nm = True Then
                If (lno > 0 And b_no > 0) Then
                    check()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Validates TextBox1, adds each character's value into lky_no, then calls test and test1 and
    ''' shows lno in Label9. The two calls run even after a rejected character, but nm is then
    ''' False, so test1 skips check.
    ''' </summary>
    Public Sub CheckNN()

        Try
            Dim line As Object
            name_ok = " "
            DC = 0
            ' Row 1 holds the accepted characters at indexes 1 to 41, and row 2 holds the value
            ' each one adds; index 0 of both dimensions is unused.
            Dim cs_ch(2, 41)
            Dim sp_ch As String = ""
            Dim st As Object = 1
            Dim sp As String
            Dim ch As Object = 1
            Dim i As Short
            Dim l, acp, ln, j, k, ac As Object
            sp = 0
            j = 0

            ' Fills indexes 1 to 26 with character codes 65 to 90, that is A to Z.
            j = 65
            Do While ch < 27 And j <= 90
                cs_ch(st, ch) = Chr(j)
                j = j + 1
                ch = ch + 1
            Loop

            cs_ch(1, 27) = " "
            cs_ch(1, 28) = "-"
            cs_ch(1, 29) = "/"
            cs_ch(1, 30) = "+"
            cs_ch(1, 31) = "*"
            st = 1
            ch = 32
            j = 48
            ' Indexes 32 to 41 receive the digits 0 to 9.
            Do While ch < 42 And j <= 57
                cs_ch(st, ch) = Chr(j)
                j = j + 1
                ch = ch + 1
            Loop

            ' A letter's index is its place in the alphabet, so cs_ch(2, 1) is A and cs_ch(2, 26)
            ' is Z; letter values run from 1 to 8, and no letter is worth 9.
            cs_ch(2, 1) = 1
            cs_ch(2, 9) = 1
            cs_ch(2, 10) = 1
            cs_ch(2, 17) = 1
            cs_ch(2, 25) = 1

            cs_ch(2, 2) = 2
            cs_ch(2, 11) = 2
            cs_ch(2, 18) = 2

            cs_ch(2, 3) = 3
            cs_ch(2, 7) = 3
            cs_ch(2, 12) = 3
            cs_ch(2, 19) = 3

            cs_ch(2, 4) = 4
            cs_ch(2, 13) = 4
            cs_ch(2, 20) = 4


            cs_ch(2, 5) = 5
            cs_ch(2, 8) = 5
            cs_ch(2, 14) = 5
            cs_ch(2, 24) = 5

            cs_ch(2, 21) = 6
            cs_ch(2, 22) = 6
            cs_ch(2, 23) = 6
            cs_ch(2, 15) = 7
            cs_ch(2, 26) = 7
            cs_ch(2, 6) = 8
            cs_ch(2, 16) = 8

            ' Space and the four symbols add nothing, and index 32, the digit 0, also adds 0.
            cs_ch(2, 27) = 0
            cs_ch(2, 28) = 0
            cs_ch(2, 29) = 0
            cs_ch(2, 30) = 0
            cs_ch(2, 31) = 0
            cs_ch(2, 32) = 0

            ' Digits 1 to 9 add their own value, so "12" contributes 3.
            cs_ch(2, 33) = 1
            cs_ch(2, 34) = 2
            cs_ch(2, 35) = 3
            cs_ch(2, 36) = 4
            cs_ch(2, 37) = 5
            cs_ch(2, 38) = 6
            cs_ch(2, 39) = 7
            cs_ch(2, 40) = 8
            cs_ch(2, 41) = 9

            lky_no = 0
            k = 0
            l = TextBox1.Text

            k = Len(l)
            nm = True

            i = 1
            ln = 1
            acp = 1
            If k < 1 Then
                nm = False
            End If
            ' For each character, acp walks row 1 from index 1 until it finds a match, adds that
            ' index's row-2 value, then moves on and starts again at 1. For "AB1" the total is
            ' 1+2+1=4. The test inside the loop ensures a match is found before acp passes 41.
            Do While (i <= k)
                ac = Asc(Mid(l, i, 1))
                ' Anything other than uppercase letters, space, "-", "/", "+", "*" or the digits
                ' ends the scan at once, and that character is reported in the message
                ' below.
                If (ac < 65 Or ac > 90) And ac <> 32 And ac <> 42 And ac <> 43 And ac <> 45 And Not (ac > 46 And ac < 58) Then
                    ' Moving i past the end stops the loop; lky_no keeps whatever was added before
                    ' the rejected character.
                    i = k + 1
                    sp = "t"
                    sp_ch = Chr(ac)
                    ln = 1
                    acp = 1
                    line = "f"
                Else
                    If cs_ch(ln, acp) = Mid(l, i, 1) Then
                        lky_no = lky_no + cs_ch(2, acp)
                        i = i + 1
                        acp = 1
                    Else
                        acp = acp + 1
                    End If
                End If
            Loop
            If sp = "t" Then
                nm = False
                ' Retry keeps the text for editing and Cancel clears it; either way nm is already
                ' False.
                l = MsgBox(("You have entered special character  [ " + sp_ch + " ]"), MsgBoxStyle.RetryCancel, "Invalid Number")
                If l = MsgBoxResult.Retry Then
                    i = 1
                    TextBox1.Focus()
                Else
                    If l = MsgBoxResult.Cancel Then
                        i = 1
                        TextBox1.Text = ""
                        TextBox1.Focus()
                    Else

                    End If
                End If
            Else

            End If
            ' test must run before test1, because the gate in test1 reads b_no.
            test()
            test1()
            Label9.Text = lno

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Each com_n routine follows one pattern. When b_no equals its number, it sets min to f, u or
    ''' N according to lno, then writes a fixed number list to TextBox4 and colour names to
    ''' TextBox5. TextBox5 gets a Hindi text instead when the parent form's label reads Hindi. Here
    ''' lno 4 picks f, 6 picks u and 3 picks N.
    ''' </summary>
    Private Sub com_1()
        Try
            If b_no = 1 Then
                If lno = 1 Or lno = 4 Or lno = 8 Then
                    min = f
                ElseIf lno = 6 Or lno = 7 Then
                    min = u
                Else
                    min = N
                End If

            End If
            ' When reached through Button1_Click, these texts are overwritten as soon as CheckNN
            ' returns.
            TextBox4.Text = "1,  4  &  8"
            TextBox5.Text = "Red, Pink, Chocolate & Light Violet"
            '''''''''''''''''''''''Hindi

            If MDIParent2.lbllng.Text = "Hindi" Then
                TextBox5.Text = "Ykky] xqykch] pkWdysVh ,oa gYdk cSaxuh"

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' For b_no 2, lno 2, 7 or 9 picks f, 5 picks u, and any other value picks N.
    ''' </summary>
    Private Sub com_2()
        Try
            If b_no = 2 Then
                If lno = 2 Or lno = 7 Or lno = 9 Then
                    min = f
                ElseIf lno = 5 Then
                    min = u
                Else
                    min = N
                End If

            End If
            TextBox4.Text = "2,  7  &  9"
            TextBox5.Text = "All shades of Blue, Pink and White"
            '''''''''''''''''''''''Hindi

            If MDIParent2.lbllng.Text = "Hindi" Then
                TextBox5.Text = "uhys tSls lÒh jax] xqykch ,oa lQsn"

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Unlike com_1 and com_2 there is no Try here, so an exception goes to check's handler.
    ''' </summary>
    Private Sub com_3()

        If b_no = 3 Then
            If lno = 3 Or lno = 5 Or lno = 6 Or lno = 9 Then
                min = f
            ElseIf lno = 4 Or lno = 8 Then
                min = u
            Else
                min = N
            End If

        End If
        TextBox4.Text = "3,  5,  6  &  9"
        TextBox5.Text = "Ash, Yellowish Green & White"
        '''''''''''''''''''''''Hindi

        If MDIParent2.lbllng.Text = "Hindi" Then
            TextBox5.Text = "flysVh] ihys o gjs jax dk feJÆ ,oa lQsn"

        End If


    End Sub
    ''' <summary>
    ''' For b_no 4, lno 1, 4 or 8 picks f and 3 or 5 picks u; the number list is the same as
    ''' com_1's.
    ''' </summary>
    Private Sub com_4()

        If b_no = 4 Then
            If lno = 1 Or lno = 4 Or lno = 8 Then
                min = f
            ElseIf lno = 3 Or lno = 5 Then
                min = u
            Else
                min = N
            End If

        End If
        TextBox4.Text = "1,  4  &  8"

        TextBox5.Text = "White, Pearl Yellow, Saffron, Sky Blue & Deep Blue"
        '''''''''''''''''''''''Hindi

        If MDIParent2.lbllng.Text = "Hindi" Then
            TextBox5.Text = "lQsn] e¨rh tSlk ihyk jax] dsljh] gYdk ,oa xgjk uhyk"

        End If


    End Sub
    ''' <summary>
    ''' For b_no 5, lno 3, 5 or 9 picks f and 2 or 4 picks u.
    ''' </summary>
    Private Sub com_5()

        If b_no = 5 Then
            If lno = 5 Or lno = 3 Or lno = 9 Then
                min = f
            ElseIf lno = 2 Or lno = 4 Then
                min = u
            Else
                min = N
            End If

        End If
        TextBox4.Text = "3,  5  &  9"

        TextBox5.Text = "White, Indigo, Sky, Light Gray, Pink, Orange & Light Green"
        '''''''''''''''''''''''Hindi

        If MDIParent2.lbllng.Text = "Hindi" Then
            TextBox5.Text = "lQsn] xgjk o gYdk uhyk] gYdk flysVh jax] xqykch] ukjaxh] gYdk gjk"

        End If

    End Sub
    ''' <summary>
    ''' For b_no 6, lno 3, 6 or 9 picks f and 1 or 8 picks u.
    ''' </summary>
    Private Sub com_6()

        If b_no = 6 Then
            If lno = 6 Or lno = 3 Or lno = 9 Then
                min = f
            ElseIf lno = 1 Or lno = 8 Then
                min = u
            Else
                min = N
            End If

        End If
        TextBox4.Text = "3,  6  &  9"
        TextBox5.Text = "Ash, Light Yellow, Green & White"

        '''''''''''''''''''''''Hindi

        If MDIParent2.lbllng.Text = "Hindi" Then
            TextBox5.Text = "flysVh] gYdk ihyk] gjk ,oa lQsn"

        End If

    End Sub
    ''' <summary>
    ''' For b_no 7, lno 2, 6 or 7 picks f and 1 or 9 picks u.
    ''' </summary>
    Private Sub com_7()

        If b_no = 7 Then
            If lno = 7 Or lno = 2 Or lno = 6 Then
                min = f
            ElseIf lno = 1 Or lno = 9 Then
                min = u
            Else
                min = N
            End If

        End If
        TextBox4.Text = "2,  6  &  7"
        TextBox5.Text = "All shades of Blue, Pink, Green, White"

        '''''''''''''''''''''''Hindi

        If MDIParent2.lbllng.Text = "Hindi" Then
            TextBox5.Text = "uhys tSls lÒh jax] xqykch] gjk ,oa lQsn"

        End If

    End Sub
    ''' <summary>
    ''' For b_no 8, lno 1, 4 or 8 picks f and 3 or 6 picks u.
    ''' </summary>
    Private Sub com_8()
        If b_no = 8 Then
            If lno = 1 Or lno = 4 Or lno = 8 Then
                min = f
            ElseIf lno = 6 Or lno = 3 Then
                min = u
            Else
                min = N
            End If

        End If
        TextBox4.Text = "1,  4  &  8"
        TextBox5.Text = "Red, Pink, Chocolate, Light Violet, Orange, Saffron, Yellow"
        '''''''''''''''''''''''Hindi

        If MDIParent2.lbllng.Text = "Hindi" Then
            TextBox5.Text = "yky] xqykch] pkWdysVh] gYdk cSaxuh] ukjaxh] dsljh ,oa ihyk"

        End If


    End Sub
    ''' <summary>
    ''' For b_no 9, lno 2, 3, 6 or 9 picks f and only 7 picks u.
    ''' </summary>
    Private Sub com_9()
        If b_no = 9 Then
            If lno = 9 Or lno = 2 Or lno = 3 Or lno = 6 Then
                min = f
            ElseIf lno = 7 Then
                min = u
            Else
                min = N
            End If

        End If
        TextBox4.Text = "2,  3,  6  &  9"
        TextBox5.Text = "Light Violet, Pink, Saffron, Orange, Light Yellow and Red"

        '''''''''''''''''''''''Hindi

        If MDIParent2.lbllng.Text = "Hindi" Then
            TextBox5.Text = "gYdk cSaxuh] xqykch] dsljh] ukjaxh] gYdk ihyk ,oa yky"

        End If

    End Sub
    ''' <summary>
    ''' Fills f, u and N with message text chosen by lng, lets the parent form's Hindi setting
    ''' override it, then calls the com_n that matches b_no and shows the chosen min in TextBox3.
    ''' The load handler sets lng to English, so the parent's label is what switches these texts.
    ''' </summary>
    Private Sub check()
        Try
            If (lng = "English") Then

                f = "No Suggestion In Demo Version"
                u = "No Suggestion In Demo Version"
                N = "No Suggestion In Demo Version"
            Else

                f = "namaUnaa kapI maoM kaoš sauJaava nahI"
                u = "namaUnaa kapI maoM kaoš sauJaava nahI"
                N = "namaUnaa kapI maoM kaoš sauJaava nahI"

            End If
            '''''''''''''''''''''''Hindi

            If MDIParent2.lbllng.Text = "Hindi" Then
                f = "namaUnaa kapI maoM kaoš sauJaava nahI"
                u = "namaUnaa kapI maoM kaoš sauJaava nahI"
                N = "namaUnaa kapI maoM kaoš sauJaava nahI"

            End If

            ' test keeps b_no between 1 and 9 for any day of the month, so exactly one branch
            ' runs.
            If b_no = 1 Then
                com_1()
            ElseIf b_no = 2 Then
                com_2()
            ElseIf b_no = 3 Then
                com_3()
            ElseIf b_no = 4 Then
                com_4()
            ElseIf b_no = 5 Then
                com_5()
            ElseIf b_no = 6 Then
                com_6()
            ElseIf b_no = 7 Then
                com_7()
            ElseIf b_no = 8 Then
                com_8()
            ElseIf b_no = 9 Then
                com_9()
            End If

            TextBox3.Text = min
            ' min is compared with f, u and N in that order, so the first field whose text equals
            ' min decides re.
            If min = f Then
                If lng = "English" Then
                    re = "Favourable"
                Else
                    re = "SauBa"
                End If

            ElseIf min = u Then
                If lng = "English" Then
                    re = "Un-Favourable"
                Else
                    re = "ASauBa"
                End If
            ElseIf min = N Then
                If lng = "English" Then
                    re = "Neutral"
                Else
                    re = "sama"
                End If
            Else
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the calculation for any text except empty, blank or the "0" marker, then writes fixed
    ''' text to TextBox4 and TextBox5. This order means a click leaves that fixed text in place of
    ''' the com_n lists.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If TextBox1.Text <> "" And TextBox1.Text.Trim <> "" And TextBox1.Text <> "0" Then
                CheckNN()
                TextBox5.Text = "No Suggestion In Demo Version"
                TextBox4.Text = "No Suggestion In Demo Version"
                '''''''''''''''''''''''Hindi

                If MDIParent2.lbllng.Text = "Hindi" Then
                    TextBox5.Text = "uewuk dkih esa d¨bZ lq>ko ugha"
                    ' TextBox4 gets its Hindi font here, because the load handler sets fonts only
                    ' for TextBox3 and TextBox5.
                    TextBox4.Font = New Font("FS HINDI", 12.1, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    TextBox4.Text = "uewuk dkih esa d¨bZ lq>ko ugha"
                End If
            ElseIf TextBox1.Text = "0" Then
                TextBox3.Text = ""
                TextBox4.Text = ""
                TextBox5.Text = ""
                MsgBox("Please Enter " & ComboBox1.Text & " !")
                TextBox1.Focus()
            Else
                TextBox3.Text = ""
                TextBox4.Text = ""
                TextBox5.Text = ""
                MsgBox("Please Enter " & ComboBox1.Text & " !")
                TextBox1.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Reduces the picker's day of month to one digit by adding its two digits, and adding again if
    ''' the sum is 10 or more: day 29 gives 2+9=11, then 1+1=2. A one-digit day such as 7 gives 7+0,
    ''' because Mid past the end returns an empty string and Val of that is 0.
    ''' </summary>
    Sub test()
        Dim sp_ch As Short
        Dim dys1 = New Object
        Dim tot As New Object
        dys1 = DateValue(CStr((DateTimePicker1.Value.Date))).Day
        tot = Val(Mid(CStr(dys1), 1, 1)) + Val(Mid(CStr(dys1), 2, 1))
        If tot < 10 Then
            b_no = tot
        Else
            ' Days go up to 31, so the first sum is at most 11 and this step always lands below
            ' 10.
            sp_ch = Val(Mid(CStr(tot), 1, 1)) + Val(Mid(CStr(tot), 2, 1))
            If sp_ch < 10 Then
                b_no = sp_ch
            Else
                b_no = Val(Mid(CStr(sp_ch), 1, 1)) + Val(Mid(CStr(sp_ch), 2, 1))
            End If
        End If
    End Sub


    ''' <summary>
    ''' Resets the form and puts the "0" marker back in TextBox1, so TextBox1_Click and
    ''' TextBox1_Leave treat the box as empty.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Text = "0"
        ComboBox1.Text = "House Number"
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        DateTimePicker1.ResetText()
        ComboBox1.Focus()

    End Sub

    ''' <summary>
    ''' Sizes and places the form inside the parent window and sets lng to English; the parent's
    ''' language label then decides the fonts of the result boxes.
    ''' </summary>
    Private Sub CheckHousePlot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            ComboBox1.Text = "House Number"
            DateTimePicker1.Focus()
            lng = "English"
            fnt = "Times New Roman"
            sz = 10
            If MDIParent2.lbllng.Text = "Hindi" Then
                TextBox3.Font = New Font("Shusha", 12.1, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                TextBox5.Font = New Font("FS HINDI", 13.6, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Else

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        Try

            ' Lowercase ASCII letters become uppercase as they are typed, because CheckNN's table
            ' accepts only A to Z.
            If e.KeyChar >= "a" And e.KeyChar <= "z" Then e.KeyChar = ChrW(AscW(e.KeyChar) - 32)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Leaving the box recalculates through Button1_Click, so results update without pressing the
    ''' button; empty text becomes the "0" marker again.
    ''' </summary>
    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Leave
        Try
            If TextBox1.Text = "" Or TextBox1.Text.Trim = "" Then
                TextBox1.Text = "0"
            ElseIf TextBox1.Text = "0" Then
                TextBox3.Text = ""
                TextBox4.Text = ""
                TextBox5.Text = ""
            Else
                Button1_Click(sender, e)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking clears the "0" marker so typing starts in an empty box; any exception is ignored.
    ''' </summary>
    Private Sub TextBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        Try
            If TextBox1.Text = "0" Then
                TextBox1.Text = ""
            End If

        Catch ex As Exception
        End Try
    End Sub
End Class
