' Shared helper module for a Windows Forms program. It holds one OleDb connection to an Access
' database stored beside the executable, plus helpers that open that connection on demand, run SQL
' text and load the results into combo boxes, rich text boxes and grids. It also has keystroke and
' email validators and routines that clear form fields. The rest wraps a serial port: a background
' thread collects the device's text replies into flags and events. Errors are shown in a MsgBox
' instead of being thrown, so callers receive default values such as 0 or False.
Imports System
Imports System.Threading
Imports System.Text
Imports System.IO.Ports
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.IO
Imports System.Text.RegularExpressions

Module Module1
    Public Class connection
        ''' <summary>
        ''' The database path is built from Application.StartupPath, so the .mdb file is looked up
        ''' in the folder the executable runs from, not in the current working directory.
        ''' </summary>
        Public Shared MyConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Application.StartupPath & "\VaastuSyvavo.mdb;jet oledb:database password=YOUR_DB_PASSWORD;"
    End Class
    ''' <summary>
    ''' One connection object is reused by every helper below; each helper opens it only if it is
    ''' closed.
    ''' </summary>
    Public MyConnection As New System.Data.OleDb.OleDbConnection(connection.MyConnection)

    ''' <summary>
    ''' executereader and the loader routines store their last reader here. executereader leaves the
    ''' reader and the connection open, so its caller reads MyReader and then closes it.
    ''' </summary>
    Public MyReader As OleDbDataReader
    Public MyReader1 As OleDbDataReader
    Public MyAdapter As OleDbDataAdapter

    Public result As String
    Public AbtVstu As String = "[ The Layout Is Designed From Vaastu Syvavo Software, Developed By TalmeRix, New Delhi ]"

    Public Result1 As Integer
    Public Total As Integer
    'Point
    Public maingate As Integer
    Public kit As Integer
    Public bedR As Integer
    Public dinnR As Integer
    Public drawR As Integer
    Public pujaR As Integer
    Public guestR As Integer
    Public studyR As Integer
    Public strongR As Integer
    Public toil As Integer
    Public Points As Integer

    'text
    Public gate As String
    Public ki As String
    Public bR As String
    Public diR As String
    Public dR As String
    Public puR As String
    Public guR As String
    Public stR As String
    Public stroR As String
    Public toi As String

    ''' <summary>
    ''' Accepts a decimal digit or backspace. Or does not short-circuit, so the ChrW(BACKSPACE)
    ''' conversion runs on every call, and this function has no Try block.
    ''' </summary>
    Friend Function Isphone_no(ByVal c As Char) As Boolean
        If Char.IsDigit(c) Or (c) = (vbBack) Or c.Equals(ChrW(BACKSPACE)) Then Return True Else Return False
    End Function

    '---- This section is responsible for connection -----
    Friend Sub open_connect()
        Try

            ' Checking the state first makes repeated calls harmless, because opening an already
            ' open connection throws.
            If MyConnection.State = ConnectionState.Closed Then
                MyConnection.Open()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Friend Sub close_connect()
        Try
            ' Closing only when Open lets callers run close_connect any number of times.
            If MyConnection.State = ConnectionState.Open Then
                MyConnection.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    '----- This Section is responsible for executing sql VB objects ------

    Friend Sub executereader(ByVal Str As String)
        'This Sub routine to Execute Reader
        Dim MyCommand As OleDbCommand

        Try
            open_connect()

            MyCommand = New OleDbCommand(Str, MyConnection)
            ' The connection is left open because the reader needs it for as long as MyReader is
            ' being read.
            MyReader = MyCommand.ExecuteReader()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Friend Sub entry_combo(ByVal Str As String, ByRef CB As ComboBox)
        'This sub Routine loads Combo Box from Database
        Dim C1 As OleDbCommand
        ' Each row's first column is appended to the combo box, which is never cleared first, so
        ' loading twice duplicates the entries.
        C1 = New OleDbCommand(Str, MyConnection)
        Try
            open_connect()
            MyReader = C1.ExecuteReader()
            While MyReader.Read()
                CB.Items.Add(MyReader.Item(0))
            End While
            ' If an exception is raised, this line is skipped and the connection stays open for
            ' the next helper.
            close_connect()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Friend Sub entry_rich(ByVal Str As String, ByRef rc As RichTextBox)
        'This sub Routine loads Rich Text Box from Database
        Dim C1 As OleDbCommand
        C1 = New OleDbCommand(Str, MyConnection)
        Try
            open_connect()
            MyReader = C1.ExecuteReader()
            While MyReader.Read()
                ' Each row overwrites Text, so only the last row's first column remains; with no
                ' rows the box keeps its old text.
                rc.Text = MyReader.Item(0)
            End While
            close_connect()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ExecuteScalar returns the first column of the first row, which is implicitly converted to
    ''' Integer. No row gives Nothing, which becomes 0. On an exception the function falls through
    ''' and also returns 0. The connection is left open.
    ''' </summary>
    Friend Function execute_scalar(ByVal Str As String) As Integer
        'This Function  to Execute Scalar

        Dim MyCommand As OleDbCommand
        Try
            open_connect()
            Dim a1 As Integer
            MyCommand = New OleDbCommand(Str, MyConnection)
            Dim i As Object = MyCommand.ExecuteScalar()
            a1 = i
            Return a1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    '     This is used for inserting,deleting,and updating

    Friend Sub executenonquery(ByVal Str As String)

        Dim MyCommand As OleDbCommand
        Try
            open_connect()
            MyCommand = New OleDbCommand(Str, MyConnection)
            ' Inserts, updates and deletes go through here; the Finally block closes the
            ' connection whether or not the command fails.
            MyCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            close_connect()
        End Try
    End Sub
    '----- This Function is responsible for filling  all types of Fill the Data in data grid -----
    Friend Sub fill_datagrid(ByVal Str As String, ByRef DGV As DataGridView)
        Dim MyCommand As OleDbCommand
        Try
            open_connect()
            ' A new table is built on each call and replaces the grid's DataSource, so earlier
            ' rows are discarded rather than merged.
            Dim Mytable As New DataTable
            MyAdapter = New OleDbDataAdapter
            MyCommand = New OleDbCommand(Str, MyConnection)
            MyAdapter.SelectCommand = MyCommand
            MyAdapter.Fill(Mytable)
            DGV.DataSource = Mytable
            close_connect()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public status As Boolean
    ''' <summary>
    ''' Read as a character code through ChrW in the validators, so it must hold text that converts
    ''' to an Integer.
    ''' </summary>
    Public BACKSPACE As String
    ''' <summary>
    ''' Returns True when the character is not numeric, or when it equals the BACKSPACE code; on an
    ''' exception it returns the default False.
    ''' </summary>
    Friend Function IsChar(ByVal Value As String) As Boolean
        Try

            If Char.IsNumber(Value) = False Or Value.Equals(ChrW(BACKSPACE)) = True Then
                Return True
            End If

            Return False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Char.IsNumber accepts any Unicode numeric character, such as a vulgar fraction, which is
    ''' wider than the Char.IsDigit test in Isphone_no.
    ''' </summary>
    Friend Function IsNumber(ByVal c As Char) As Boolean
        Try
            If Char.IsNumber(c) Or (c) = (vbBack) Or c.Equals(ChrW(BACKSPACE)) = True Then
                Return True
            End If

            Return False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function
    Friend Function IsNum(ByVal c As Char) As Boolean
        Try
            If Char.IsNumber(c) Or (c) = (vbBack) Or c.Equals(ChrW(BACKSPACE)) = True Then
                Return True
            End If

            Return False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Only the form's direct child controls are visited, so text boxes inside panels or group
    ''' boxes keep their text.
    ''' </summary>
    Public Sub Clear(ByVal cr As Form)
        Try

            For Each c As Control In cr.Controls
                If TypeOf (c) Is TextBox Then
                    c.Text = ""
                End If
                If TypeOf (c) Is ComboBox Then
                    c.Text = ""
                End If
                If TypeOf (c) Is RichTextBox Then
                    c.Text = ""
                End If
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as Clear, but it also empties MaskedTextBox controls.
    ''' </summary>
    Public Sub Clear2(ByVal cr As Form)
        Try

            For Each c As Control In cr.Controls
                If TypeOf (c) Is TextBox Then
                    c.Text = ""
                End If
                If TypeOf (c) Is ComboBox Then
                    c.Text = ""
                End If
                If TypeOf (c) Is RichTextBox Then
                    c.Text = ""
                End If
                If TypeOf (c) Is MaskedTextBox Then
                    c.Text = ""
                End If
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' An empty or missing value returns Not IsRequired without a message, and an over-long value
    ''' returns False silently. The remaining checks show a message and leave by Exit Function,
    ''' which returns False.
    ''' </summary>
    Friend Function ChkValidEmail(ByVal Value As String, Optional ByVal MaxLength As Integer = 255, Optional ByVal IsRequired As Boolean = True) As Boolean
        Try
            If Value Is Nothing OrElse Value.Length = 0 Then
                Return Not IsRequired
            ElseIf Value.Length > MaxLength Then
                Return False
            ElseIf Not Regex.IsMatch(Value, "^[-A-Za-z0-9_@.]+$") Then
                MsgBox("Invalid Character In Email. Only(A-Z , a-z , 0-9 , @ , .) is valid")
                Return False
            Else
                Dim P1 As Integer = Value.IndexOf("@"c)
                ' '@' must not be first, and at least three characters must follow it. For
                ' "ab@cd", the length is 5 and P1 = 2 >= 5 - 3, so it is rejected.
                If P1 <= 0 Or P1 >= Value.Length - 3 Then
                    MsgBox("Invalid Email: '@' Missing")
                    Exit Function
                End If

                Dim P2 As Integer = Value.IndexOf("@"c, P1 + 1)
                If P2 >= 0 Then
                    MsgBox("Invalid Email: '@' Can't Be Allowed Twice")
                    Exit Function
                End If

                Dim P3 As Integer = Value.LastIndexOf("."c)
                If P3 < 0 Or P3 <= P1 + 1 Then
                    MsgBox("Invalid Email: '.' Missing")
                    Exit Function
                End If
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    Public WithEvents SMSPort As SerialPort
    ''' <summary>
    ''' The port is configured at 9600 baud, 8 data bits, no parity and one stop bit with RTS
    ''' handshaking, but it is not opened here. A Thread object can be started only once, so com
    ''' must be called again before reopening after Close.
    ''' </summary>
    Public Sub com(ByRef COMMPORT As String)
        Try
            SMSPort = New SerialPort

            With SMSPort
                .PortName = COMMPORT
                .BaudRate = 9600
                .Parity = Ports.Parity.None
                .DataBits = 8
                .StopBits = Ports.StopBits.One
                .Handshake = Ports.Handshake.RequestToSend
                .DtrEnable = True
                .RtsEnable = True
                .NewLine = vbCrLf
            End With
            ReadThread = New Threading.Thread(AddressOf ReadPort)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public SMSThread, ReadThread As Threading.Thread
    ''' <summary>
    ''' Written by ReadPort on the reader thread. _ContSMS turns True when a "&gt;" prompt arrives;
    ''' _Continue and _Wait change when "+CMGS:" arrives.
    ''' </summary>
    Public _Continue As Boolean = False
    Public _ContSMS As Boolean = False
    Public _Wait As Boolean = False
    Public _ReadPort As Boolean = False

    Public Sub SetCommParameters()

    End Sub

    ''' <summary>
    ''' Polls without sleeping for as long as the port is open. Incoming bytes are decoded as ASCII
    ''' and appended to Message, which is then scanned for the GSM AT replies "&gt;" and "+CMGS:".
    ''' </summary>
    Friend Sub ReadPort()
        Try
            Dim Buffer As Byte()
            Dim Message As String
            Dim StringBuffer As String
            Dim CharCount As Integer
            Dim strCurrentChar As String

            Message = Nothing

            ' ReDim gives ReadBufferSize + 1 elements, so a Read of up to ReadBufferSize bytes
            ' always fits.
            ReDim Buffer(SMSPort.ReadBufferSize)


            StringBuffer = Nothing
            CharCount = Nothing
            strCurrentChar = Nothing

            While SMSPort.IsOpen = True
                ' Nothing compares as 0 here, so the inner loop runs only when bytes are waiting.
                If SMSPort.BytesToRead <> Nothing And SMSPort.IsOpen = True Then
                    While SMSPort.BytesToRead <> Nothing
                        Dim BytesRead As Integer = SMSPort.Read(Buffer, 0, SMSPort.ReadBufferSize)
                        Message += Encoding.ASCII.GetString(Buffer, 0, BytesRead)

                        If Message.Contains(">") Then _ContSMS = True

                        ' A send confirmation raises Sending(True), clears _Wait and discards the
                        ' text gathered so far, so it does not reach DataReceived.
                        If Message.Contains("+CMGS:") Then
                            _Continue = True
                            RaiseEvent Sending(True)
                            _Wait = False
                            Message = String.Empty
                            ' A fresh zeroed buffer is allocated for the next chunk.
                            ReDim Buffer(SMSPort.ReadBufferSize)
                        End If
                    End While

                    ' Raised on the reader thread, so handlers that touch controls must marshal to
                    ' the UI thread.
                    RaiseEvent DataReceived(Message)
                    Message = String.Empty
                    ReDim Buffer(SMSPort.ReadBufferSize)
                End If
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public ReadOnly Property IsOpen() As Boolean
        Get
            ' Dereferences SMSPort, so com must have run before this property or Open and Close
            ' are used.
            If SMSPort.IsOpen Then Return True Else Return False
        End Get
    End Property

    ''' <summary>
    ''' The port is opened before the thread starts; otherwise ReadPort would find it closed and
    ''' exit at once.
    ''' </summary>
    Public Sub Open()
        Try
            If Not IsOpen Then
                SMSPort.Open()
                ReadThread.Start()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Once the port is closed, the ReadPort loop condition becomes False and the reader thread
    ''' ends.
    ''' </summary>
    Public Sub Close()

        Try
            If IsOpen Then
                SMSPort.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Event Sending(ByVal Done As Boolean)
    Public Event DataReceived(ByVal Message As String)
    Public path As String
    Public k As String
End Module
