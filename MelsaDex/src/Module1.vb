Imports System.Data.Oledb
''' <summary>
''' Shared database, numbering, due-date, export and process helpers. The fields hold connection
''' state for the whole program.
''' </summary>
Module Module1

    Private CMD As New OleDbCommand
    Public CONN As New OleDbConnection
    ''' <summary>
    ''' Assigned only in DBSetUp, so DBSetUp must run before GetConnection is called.
    ''' </summary>
    Friend ConnString As String
    Public RdrConn As New OleDbConnection
    Private ReadCMD As New OleDbCommand
    Private READER As OleDbDataReader
    Private CASHBAL As Decimal
    Public CompName As String
    Public TestMode As Boolean
    Public UnivRetVal As String
    ''' <summary>
    ''' Each call returns a new, unopened connection built from ConnString. Callers open it and
    ''' dispose it in their own Using block.
    ''' </summary>
    Function GetConnection() As OleDbConnection

        Return New OleDbConnection(ConnString)

    End Function

    Function GetCommand(sql As String, conn As OleDbConnection) As OleDbCommand

        Return New OleDbCommand(sql, conn)

    End Function
    Function GetCommand2(sql As String, conn As OleDbConnection) As OleDbCommand

        Return New OleDbCommand(sql, conn)

    End Function

    Function GetDataAdapter(sql As String, conn As OleDbConnection) As OleDbDataAdapter
        Return New OleDbDataAdapter(sql, conn)
    End Function

    ''' <summary>
    ''' Closes the shared CONN if it is open and replaces it with a new connection object. Then it
    ''' sets the database path, gives it to CONN and RdrConn, and records this machine's name in
    ''' CompName.
    ''' </summary>
    Public Sub DBSetUp()

        If CONN.State = ConnectionState.Open Then CONN.Close()
        CONN = New OleDbConnection
        ConnString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source= C:\MelsaDexDB\NewMelsaDexDB.accdb"
        CONN.ConnectionString = ConnString
        RdrConn.ConnectionString = ConnString
        CompName = My.Computer.Name

    End Sub

    ''' <summary>
    ''' Centres SmWin over BigWin and keeps SmWin's size. Example: BigWin Left 100, Width 800 and
    ''' SmWin Width 400 give Left 100 + (800 - 400) / 2 = 300.
    ''' </summary>
    Public Function PlaceWindow(ByRef BigWin As Form, ByRef SmWin As Form) As Rectangle
        ' Returns filled in Rectangle to window placement

        Return New System.Drawing.Rectangle(CInt(BigWin.Left + (BigWin.Width - SmWin.Width) / 2),
                                          CInt(BigWin.Top + (BigWin.Height - SmWin.Height) / 2),
                                          SmWin.Width,
                                          SmWin.Height)

    End Function
    ''' <summary>
    ''' Reads the NUMTBL row whose trantype matches Code. It returns that row's PREFIX followed by
    ''' the NextNum value as it was read. When UpDate is True, it also stores NextNum + 1, so the
    ''' next caller gets a new number. With UpDate False the number is only previewed. Example:
    ''' PREFIX "INV" and NextNum 1005 return "INV1005" and leave 1006 in the table.
    ''' </summary>
    Public Function NextNum(Code As String, Optional ByVal UpDate As Boolean = True) As String
        Dim num As Long
        Dim newnum As Long
        Dim prevnum As Long
        Dim numstr As String
        Dim RetVal As String
        Using Conn = GetConnection()
            Conn.Open()
            numstr = "SELECT * FROM NUMTBL where trantype = ?"
            Using cmd = GetCommand(numstr, Conn)
                ' A Nothing code is sent as an empty string.
                cmd.Parameters.AddWithValue("@trantype", If(Code, ""))
                Using READER = cmd.ExecuteReader
                    If READER.Read Then
                        num = READER.Item("NextNum")
                        If UpDate Then
                            newnum = num + 1
                            numstr = "update numtbl set nextnum = ? where trantype = ?"
                            Using cmd2 = GetCommand(numstr, Conn)
                                cmd2.CommandText = numstr
                                ' OLE DB matches "?" placeholders by position, so parameters must
                                ' be added in the same order as they appear in the SQL.
                                cmd2.Parameters.AddWithValue("@nextnum", CStr(newnum))
                                cmd2.Parameters.AddWithValue("@trantype", If(Code, ""))
                                cmd2.ExecuteNonQuery()
                            End Using

                        End If
                    End If
                    ' A null PREFIX yields a number with no prefix.
                    If Not READER.HasRows OrElse IsDBNull(READER.Item("PREFIX")) Then
                        RetVal = ""
                    Else
                        RetVal = READER.Item("PREFIX")

                    End If

                    prevnum = num

                End Using
            End Using
            RetVal = RetVal & prevnum
        End Using
        Return RetVal

    End Function

    ''' <summary>
    ''' Renders the report as PDF and writes it to C:/MyPdfFiles/ under the report's document name.
    ''' FileMode.Create overwrites any file with the same name. The folder must already exist.
    ''' </summary>
    Sub ExportToPDF(ByVal reportToExport As Telerik.Reporting.Report)

        Dim reportProcessor As New Telerik.Reporting.Processing.ReportProcessor()

        Dim renderingResult As Telerik.Reporting.Processing.RenderingResult = reportProcessor.RenderReport("PDF", reportToExport, Nothing)

        Dim fileName As String = String.Concat(renderingResult.DocumentName, ".", renderingResult.Extension)

        Dim folderLoc As String = "C:/MyPdfFiles/"

        Dim fFile As String = folderLoc & fileName

        Using fs As New System.IO.FileStream(fFile, System.IO.FileMode.Create)

            fs.Write(renderingResult.DocumentBytes, 0, renderingResult.DocumentBytes.Length)

        End Using

    End Sub
    Public Sub SETUPITEMS()
    End Sub
    ''' <summary>
    ''' COD is due on the invoice date. NET15 and NET30 add 15 or 30 days. NET 10TH is due on a
    ''' 10th of a later month, by CutOff. Any other Terms value returns an unset Date.
    ''' </summary>
    Public Function GetDueDate(ByVal Terms As String, ByVal InvDate As Date, CutOff As String) As Date
        Dim DueDate As Date
        Dim YY As String
        Dim MM As String = "0"
        Dim DD As String
        Dim cMonth As String = DatePart("m", InvDate)
        Dim cDay As String = DatePart("d", InvDate)
        Select Case Terms
            Case "COD"
                Return InvDate
            ' When the invoice day is on or before CutOff, the invoice is due on the 10th of the
            ' next month. December rolls over to January of the next year. Example: day 5 of month
            ' 12 with CutOff "25" gives MM "1", DD "10" and the year plus one. When the day is
            ' after CutOff, the invoice counts as next month's and is due on the 10th of the month
            ' after that; DateSerial rolls month 13 or 14 into the next year.
            Case "NET 10TH"
                DD = "10"
                If Val(cDay) <= Val(CutOff) Then
                    If cMonth = "12" Then
                        MM = "1"
                        YY = Int(DatePart("yyyy", InvDate)) + 1
                    Else
                        MM = Int(DatePart("m", InvDate)) + 1
                        YY = DatePart("yyyy", InvDate)

                    End If
                    ' The month, day and year are made into a Date on return.
                    Return DateSerial(YY, MM, DD)
                End If
                Return DateSerial(DatePart("yyyy", InvDate), DatePart("m", InvDate) + 2, DD)

            Case "NET15"
                Dim DD15 As Date
                DD15 = InvDate.AddDays(15)
                Return DD15
            Case "NET30"
                Return InvDate.AddDays(30)


        End Select
        Return DueDate
    End Function
    ''' <summary>
    ''' Removes each listed punctuation character wherever it occurs. Example: "AB-12/3" becomes
    ''' "AB123".
    ''' </summary>
    Public Function CleanString(OrigStr) As String

        Dim CleanStr As String
        CleanStr = Replace(OrigStr, "*", "") ' Remove asterisk but leave zero-length string.
        CleanStr = Replace(CleanStr, "-", "") ' Remove hyphens
        CleanStr = Replace(CleanStr, "@", "")
        CleanStr = Replace(CleanStr, "#", "")
        CleanStr = Replace(CleanStr, "+", "")
        CleanStr = Replace(CleanStr, "/", "")
        CleanStr = Replace(CleanStr, "\", "")
        CleanStr = Replace(CleanStr, "[", "")
        CleanStr = Replace(CleanStr, "]", "")
        CleanStr = Replace(CleanStr, "'", "")
        CleanStr = Replace(CleanStr, ";", "")

        Return CleanStr
    End Function
    ''' <summary>
    ''' Launches the print manager only when no process named UTPM is already running, so at most
    ''' one copy is started from here.
    ''' </summary>
    Public Sub StartUTPM()
        Dim startInfo As New ProcessStartInfo
        Dim exeFolder As String
        exeFolder = "C:\UTPM\UTPM.exe"

        Dim processname = "UTPM"

        If IsProcessRunning(processname) Then

            Exit Sub

        Else

            System.Diagnostics.Process.Start("C:\UTPM\UTPM.exe")

        End If


    End Sub
    ''' <summary>
    ''' Takes the process name without ".exe". It returns True when at least one matching process
    ''' exists.
    ''' </summary>
    Function IsProcessRunning(ByVal processName As String) As Boolean
        Dim processes() As Process

        processes = Process.GetProcessesByName(processName)

        Return processes.Length > 0
    End Function

End Module
