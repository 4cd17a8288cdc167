Imports System.Data.OleDb
''' <summary>
''' Time-clock dialog for one employee. Shown loads that employee's latest timesheet row into DS and
''' handles a first-ever punch or a new day. It then enables the status buttons allowed for that
''' employee. A status button is turned into a two-letter code and written by ProcessStatChg. The
''' log-on button builds a tree of work orders instead. Checked task nodes build up TransNo and
''' TaskString until cmdLogSelected marks those tasks active.
''' </summary>
Public Class dlgTimeClockTree

    ''' <summary>
    ''' Must be set by the caller before the form is shown, because Shown and every query filter on
    ''' it.
    ''' </summary>
    Public Empno As String
    Private EmpName As String
    ''' <summary>
    ''' One command is shared by every query in the dialog. SetCommandText replaces both its text
    ''' and its parameters, so each query overwrites the one before it.
    ''' </summary>
    Private CMD As OleDbCommand = New OleDbCommand
    ''' <summary>
    ''' Used for both fills and updates. Before each Update its SelectCommand is pointed back at the
    ''' matching select, so CmdBldr derives insert and update statements for the right table.
    ''' </summary>
    Private WithEvents DA As OleDbDataAdapter = New OleDbDataAdapter
    ''' <summary>
    ''' Holds the tables "timesheet", "salesord", "schedule" and "tasks". Fill appends rows, which
    ''' is why salesord and tasks are cleared after each use.
    ''' </summary>
    Private DS As New DataSet
    Private SQ, SQSLOR, SQTIME As String
    Private WithEvents CmdBldr As OleDbCommandBuilder = New OleDbCommandBuilder
    ''' <summary>
    ''' NewStatCode comes from a button Tag or a task click. PrevStatCode is the DurationCode of the
    ''' latest timesheet row.
    ''' </summary>
    Private NewStatCode, PrevStatCode, PrevTransnum, PrevTaskString As String
    Private PrevTaskNum As Integer
    Private VeryFirstPunch As Boolean
    Private NodeString, StatString As String
    Private LookOnly As Boolean = False
    Private TaskDescription As String
    Private TaskNum As Integer
    ''' <summary>
    ''' True when the latest punch is on a different calendar day. ProcessStatChg then allows MR and
    ''' rejects OL and ED.
    ''' </summary>
    Private NewDay As Boolean
    ''' <summary>
    ''' Task numbers collected as two-digit pieces, e.g. tasks 3 and 5 give "0305".
    ''' </summary>
    Private TaskString As String = ""
    ''' <summary>
    ''' Order number of the first checked task node, the text before its "-", e.g. "10234" from
    ''' "10234-3 Brakes". Every later task must share it.
    ''' </summary>
    Private TransNo As String = ""
    Private InQueue As String = ""
    Private PunchErr As Boolean = False
    Private BilledTime As Double
    Private billname As String
    Private MiniuteCounter As Integer
    Private TechKnown As Boolean
    Private SV As String
    Private Reader As OleDbDataReader
    Private Elapsed As Decimal
    Private Dr As DataRow

    Private Sub dlgTimeClockTree_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown


        ' Shown resets these flags each time, so the later checks start from a same-day, not-first
        ' punch.
        MiniuteCounter = 0
        NewDay = False 'we will assume only that today is not a new day
        VeryFirstPunch = False 'we will assume that the user is not punching in for his very first time
        cmdLogSelected.Visible = False

        TV1.Nodes.Clear() 'start from a clean slate

        ' Returns only the single most recent punch, ordered by date, then time, then line number.
        ' The same text is reused as the select command before every timesheet update.
        SQTIME = "select top 1 * from timesheet where empno = ?" & _
                 " order by punchdate desc, time1 desc, [lineno] desc"
        CMD.Connection = CONN
        SetCommandText(SQTIME, Empno)
        DA.SelectCommand = CMD
        If CONN.State = ConnectionState.Closed Then CONN.Open()
        ' Fill loads the row and FillSchema then adds the source's key and column information to
        ' the same table, so NewRow and the command builder see the full table shape.
        DA.Fill(DS, "timesheet")
        DA.FillSchema(DS, SchemaType.Source, "timesheet")
        CONN.Close()

        ' Dr is the latest punch. Later steps edit it in place and save it through DA.Update.
        If DS.Tables("timesheet").Rows.Count > 0 Then Dr = DS.Tables("timesheet").Rows(0) 'We will have at most one record

        'First we check for the eventualty that the time sheet file is empty. If so then this
        'is obviously the employee's very first punch

        If DS.Tables("timesheet").Rows.Count = 0 Then

            ' With no timesheet rows at all, one row is posted at the current time and the dialog
            ' closes without offering the status buttons.
            SV = "This seems to be your very first punch.  If you continue it will be automatically posted as "
            SV &= "morning punch, at the current time.  Continue?"
            If MsgBox(SV, vbYesNo) = MsgBoxResult.No Then
                TimeClock.EnableMe()
                Me.Close()
                Exit Sub
            End If

            SQ = "select * from EMPLMAST where empno = ?"
            CMD.Connection = CONN
            SetCommandText(SQTIME, Empno)
            CONN.Open()
            EmpName = CMD.ExecuteScalar
            CONN.Close()

            Dim DrW1 As DataRow

            ' PUNCHDATE and TIME1 are filled with Now formatted as short date and short time
            ' strings. ELAPSED and MISSPUNCH start at zero.
            DrW1 = DS.Tables("timesheet").NewRow
            DrW1.Item("EMPNO") = Empno
            DrW1.Item("NAME") = TaskNum
            DrW1.Item("PUNCHDATE") = FormatDateTime(Now, DateFormat.ShortDate)
            DrW1.Item("TIME1") = FormatDateTime(Now, DateFormat.ShortTime)
            DrW1.Item("DURATIONCODE") = "MR"
            DrW1.Item("ELAPSED") = 0
            DrW1.Item("MISSPUNCH") = 0
            DS.Tables("timesheet").Rows.Add(DrW1)

            ' Rebinding the select before Update lets the command builder generate the insert from
            ' the timesheet columns.
            SetCommandText(SQTIME, Empno)
            DA.SelectCommand = CMD
            CmdBldr.DataAdapter = DA
            CmdBldr.RefreshSchema()

            ' A failed update is shown to the user, who is told the punch was not recorded. The
            ' dialog then closes the same way and the clock stays usable for another try.
            Try
                DA.Update(DS.Tables("timesheet"))
                DS.Tables("timesheet").AcceptChanges()

            Catch err As Exception
                MsgBox("Your punch was not recorded: " & err.Message)
            End Try

            TimeClock.EnableMe()
            Me.Close()
            Exit Sub

        End If

        ' The previous status also decides which buttons stay enabled on a new day, further below.
        PrevStatCode = Dr.Item("DurationCode")

        ' A null work order becomes an empty string, so later string comparisons need no null
        ' check.
        If Not IsDBNull(Dr.Item("workorder")) Then
            PrevTransnum = Dr.Item("workorder")
        Else
            PrevTransnum = ""
        End If

        If Not IsDBNull(Dr.Item("TaskString")) Then
            PrevTaskString = Trim(Dr.Item("TaskString"))
        Else
            ' Without a TaskString, the numeric TaskNum is used. Str adds a leading space for
            ' positive numbers, and Trim removes it.
            PrevTaskString = Trim(Str(Dr.Item("TaskNum")))
        End If

        If IsDBNull(PrevTaskString) Then PrevTaskString = ""

        'We need to check for the possibility that the employee forgot to clock out the previous work day,
        'in which case the time elapsed would be obscene. In the time file the date of this punch would differ

        If DateDiff("d", Dr.Item("PunchDate"), Now) <> 0 Then
            'WE will get in here if this is the employees
            'first day of work or just a subsequent one. The first thing is to check his punch just made to
            'see if it makes sense
            NewDay = True
            ' On a new day, lunch-out, back-from-lunch and end-of-day are disabled first. The
            ' Select further below may disable more.
            btn2.Enabled = False : btn3.Enabled = False : btn4.Enabled = False

            ' Any last code other than ED means the previous day was never closed. The user is
            ' warned and PunchErr is set.
            If PrevStatCode <> "ED" Then
                Me.Refresh()
                SV = "You did not punch out at the end of the last work day.  I will be impossible to compute your "
                SV &= "time unless you PRINT AND FILL OUT A REQUEST FOR TIME CLOCK CORRECTION.  THIS IS "
                SV &= "MORE RELIABLE THAN VERBAL NOTICE.  Your punch now "
                SV &= "will be for today."
                PunchErr = True
                MsgBox(SV)

                Dim aDate As Date
                Dim aTime As Date
                Dim StatCode As String
                aDate = Dr.Item("PunchDate")
                aTime = Dr.Item("Time1")

                StatCode = "ED"
                If PrevStatCode = "TK" Then IsComplete()
                ' An open row is closed by copying Time1 into Time2, so it counts zero hours, and
                ' it is flagged as a missed punch. For example, a row opened at 07:30 gets Time2
                ' 07:30.
                If IsDBNull(Dr.Item("time2")) Then
                    Dr.Item("Time2") = Dr.Item("Time1")
                    Dr.Item("MissPunch") = 1
                End If

                SetCommandText(SQTIME, Empno)
                DA.SelectCommand = CMD
                CmdBldr.DataAdapter = DA
                CmdBldr.RefreshSchema()

                Try
                    DA.Update(DS.Tables("timesheet"))
                    DS.Tables("timesheet").AcceptChanges()

                Catch err As Exception

                End Try

            End If

            CONN.Open()

            ' Recomputes elapsed hours for every row of the previous punch date: minutes from
            ' Time1 to Time2 divided by 60. For example, 08:00 to 12:30 gives 270/60 = 4.50.
            SQ = "update timesheet set elapsed =  CONVERT(decimal(18,2), DateDiff(mi,[Time1],[Time2]))/60 where empno = ?"
            SQ = SQ & " and punchdate = ?"
            SetCommandText(SQ, Empno, FormatDateTime(Dr.Item("PunchDate"), DateFormat.ShortDate))
            CMD.ExecuteNonQuery()
            CONN.Close()

            ' Rows coded OL are left out, so lunch time does not count toward the day's total.
            SQ = "select sum(elapsed) as priortime from timesheet where EMPNO = ?"
            SQ = SQ & " and punchdate = ? "
            SQ += "and durationcode <> 'OL'"
            CMD.Connection = CONN
            SetCommandText(SQ, Empno, FormatDateTime(Dr.Item("PunchDate"), DateFormat.ShortDate))
            CONN.Open()
            Reader = CMD.ExecuteReader
            If Reader.Read Then Elapsed = Reader.Item("priortime")
            Reader.Close()

            If Not IsDBNull(Elapsed) Then
                ' Days under 7.5 hours get a warning, e.g. a total of 6.25. Choosing Cancel closes
                ' the connection and the dialog without a punch, as No does for a first punch.
                If Elapsed < 7.5 Then
                    SV = "Last day worked, total time was " & Elapsed & ".  If this does not seem correct then "
                    SV &= "PLEASE PRINT AND FILL OUT A REQUEST FOR TIME CLOCK CORRECTION."
                    Me.KeyPreview = True
                    If MsgBox(SV, MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                        CONN.Close() : TimeClock.EnableMe() : Me.Close()
                        Exit Sub
                    End If
                End If
            End If

            CONN.Close()

            ' Combined with the buttons disabled above, a day left on OL keeps only buttons 5 to 9
            ' enabled. A day ended with ED leaves morning punch and buttons 5 to 9.
            Select Case Dr.Item("DurationCode")
                Case "OL" 'If the user lost star connection after an OL punch on the previous workday
                    btn1.Enabled = False
                    btn4.Enabled = False
                Case "ED"
                    btn2.Enabled = False
                    btn4.Enabled = False
            End Select


        End If

        ' If no emplmast row is found, IsMech stays False and the employee gets the non-mechanic
        ' buttons.
        Dim IsMech As Boolean

        SQ = "select * from emplmast where empno = ?"
        CMD.Connection = CONN
        SetCommandText(SQ, Empno)
        CONN.Open()
        Reader = CMD.ExecuteReader
        If Reader.Read Then
            IsMech = Reader.Item("ismech")
        End If
        Reader.Close()

        ' Mechanics lose BACK FROM LUNCH. Everyone else loses the work-order, cleaning, delivery
        ' and admin buttons.
        If IsMech = True Then
            btn3.Enabled = False
        Else
            btn5.Enabled = False
            btn6.Enabled = False
            btn7.Enabled = False
            btn8.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' One handler serves all nine status buttons. The designer gives them Tags "1" to "9", which
    ''' map to the two-letter codes stored in DURATIONCODE.
    ''' </summary>
    Private Sub StatusButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click, btn8.Click, btn7.Click, btn6.Click, btn5.Click, btn4.Click, btn3.Click, btn2.Click, btn1.Click

        Dim b As Control = sender 'Either Button handles this click event
        Dim Tag As Object = b.Tag
        Select Case Tag
            Case "1"
                NewStatCode = "MR"
            Case "2"
                NewStatCode = "OL"
            Case "3"
                NewStatCode = "BL"
            Case "4"
                NewStatCode = "ED"
            Case "5"
                NewStatCode = "LG"
            Case "6"
                NewStatCode = "CM"
            Case "7"
                NewStatCode = "VD"
            Case "8"
                NewStatCode = "AD"
            Case "9"
                NewStatCode = "NC"
        End Select

        ' LG only builds the tree and keeps the dialog open. Logging on happens later through task
        ' clicks and cmdLogSelected.
        If NewStatCode = "LG" Then

            CreateTree()

            Exit Sub
        End If

        ' NC writes nothing. Every other code goes through ProcessStatChg, and the dialog closes
        ' even if that method refused the punch with a message.
        If NewStatCode = "NC" Then
            TV1.Nodes.Clear()
            TimeClock.EnableMe()
            Me.Close()
        End If

        If NewStatCode <> "NC" Then
            ProcessStatChg()
            TV1.Nodes.Clear()
            TimeClock.EnableMe()
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Checks that the punch fits the day, then changes the timesheet rows in DS and saves them all
    ''' with one Update.
    ''' </summary>
    Sub ProcessStatChg() 'We come here after MorningPuch ...or any button except login

        ' MR is refused unless VeryFirstPunch or NewDay is set.
        If NewStatCode = "MR" And VeryFirstPunch = False And NewDay = False Then
            'VeryFirstPunch is set to true only when a brand new employee in the timesheet file
            'is punching in for the very first time. This is also true if his row has been
            'deleted from the file, e.g., by Accounting for invalid time.
            MsgBox("You already punched in this day, operation canceled.")
            Exit Sub
        End If

        ' A day cannot begin with lunch-out or end-of-day.
        If (VeryFirstPunch = True Or NewDay = True) Then
            If NewStatCode = "OL" Or NewStatCode = "ED" Then
                MsgBox("Your punch is invalid as the first punch of the day.  Operation canceled.")
                Exit Sub
            End If
        End If

        ' TK, sent from cmdLogSelected, opens its row with the work order and the task string.
        Select Case NewStatCode
            Case "MR"

                Dim DrW1 As DataRow

                DrW1 = DS.Tables("timesheet").NewRow
                DrW1.Item("EMPNO") = Empno
                DrW1.Item("PUNCHDATE") = FormatDateTime(Now, DateFormat.ShortDate)
                DrW1.Item("TIME1") = FormatDateTime(Now, DateFormat.ShortTime)
                DrW1.Item("DURATIONCODE") = NewStatCode
                DrW1.Item("MISSPUNCH") = 0

                DS.Tables("timesheet").Rows.Add(DrW1)

            Case "OL", "BL", "CM", "VD", "AD", "TK"

                ' Closes the current row at the current time and opens a new row with the new
                ' code. For example, OL at 12:00 on a row opened by MR at 08:00 gives MR 08:00 to
                ' 12:00, then OL from 12:00.
                Dr.Item("time2") = FormatDateTime(Now, DateFormat.ShortTime) 'Check time elapsed on subsequent punch in
                Dr.Item("durationcode") = PrevStatCode
                Dr.Item("misspunch") = 0

                Dim DrW2 As DataRow

                DrW2 = DS.Tables("timesheet").NewRow
                DrW2.Item("EMPNO") = Empno
                DrW2.Item("PUNCHDATE") = FormatDateTime(Now, DateFormat.ShortDate)
                DrW2.Item("TIME1") = FormatDateTime(Now, DateFormat.ShortTime)
                DrW2.Item("DURATIONCODE") = NewStatCode
                DrW2.Item("MISSPUNCH") = 0
                If NewStatCode = "TK" Then DrW2.Item("WORKORDER") = TransNo : DrW2.Item("TASKSTRING") = TaskString
                DS.Tables("timesheet").Rows.Add(DrW2)

            Case "ED"

                ' Unlike OL and BL, the closed row is relabelled ED, and a further ED row opened
                ' at the same time is added.
                Dr.Item("time2") = FormatDateTime(Now, DateFormat.ShortTime) 'Check time elapsed on subsequent punch in
                Dr.Item("durationcode") = NewStatCode
                Dr.Item("misspunch") = 0

                Dim DrW3 As DataRow

                DrW3 = DS.Tables("timesheet").NewRow
                DrW3.Item("EMPNO") = Empno
                DrW3.Item("PUNCHDATE") = FormatDateTime(Now, DateFormat.ShortDate)
                DrW3.Item("TIME1") = FormatDateTime(Now, DateFormat.ShortTime)
                DrW3.Item("TIME1") = FormatDateTime(Now, DateFormat.ShortTime)
                DrW3.Item("DURATIONCODE") = NewStatCode
                DrW3.Item("MISSPUNCH") = 0
                DS.Tables("timesheet").Rows.Add(DrW3)

        End Select

        ' Update writes both the edited Dr and any added row. The command builder needs SQTIME as
        ' the select to generate those statements.
        SetCommandText(SQTIME, Empno)
        DA.SelectCommand = CMD
        CmdBldr.DataAdapter = DA
        CmdBldr.RefreshSchema()

        Try
            DA.Update(DS.Tables("timesheet"))
            DS.Tables("timesheet").AcceptChanges()

        Catch err As Exception
            MsgBox("Your punch was not recorded: " & err.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Resets InProc on all orders and recomputes it from labor status for the active ones. It then
    ''' copies this tech's schedule into altref2 and builds one parent node per order assigned to
    ''' this tech, with its tasks as children.
    ''' </summary>
    Private Sub CreateTree()
        Dim Cnt As Integer
        Dim NrParentNode, SchildNode As TreeNode

        TV1.Nodes.Clear()

        ' Every order is set to 0 in the database first, so only orders marked below end up
        ' non-zero.
        SQ = "update salesord set inproc = 0"
        CMD.Connection = CONN
        SetCommandText(SQ)
        If CONN.State = ConnectionState.Closed Then CONN.Open()
        CMD.ExecuteNonQuery()
        CONN.Close()

        SQSLOR = "select * from salesord where status = 'ACTIVE'"
        CMD.Connection = CONN
        SetCommandText(SQSLOR)
        DA.SelectCommand = CMD
        CONN.Open()
        DA.Fill(DS, "salesord")
        CONN.Close()

        'Next, determine which are already logged on

        For Each Dr As DataRow In DS.Tables("salesord").Rows
            SQ = "select count (transnum) as ActCnt from wo_labor where transnum = ? and status = 'WAS'"
            ' Convert.ToString passes the transaction number as a string parameter whatever its
            ' column type.
            SetCommandText(SQ, Convert.ToString(Dr.Item("Transnum")))
            CONN.Open()
            Cnt = CMD.ExecuteScalar
            CONN.Close()

            If Cnt > 0 Then
                Dr.Item("inproc") = 2

            End If

            ' This runs after the WAS count, so an order with both WAS and ACT lines ends with
            ' InProc 1.
            SQ = "select count (transnum) as ActCnt from wo_labor where transnum = ? and status = 'ACT'"
            SetCommandText(SQ, Convert.ToString(Dr.Item("transnum")))
            CONN.Open()
            Cnt = CMD.ExecuteScalar
            CONN.Close()

            If Cnt > 0 Then
                Dr.Item("inproc") = 1
            End If

        Next 'Dr

        ' Rebinds the salesord select so the command builder can write the InProc values set on
        ' these rows.
        SetCommandText(SQSLOR)
        DA.SelectCommand = CMD
        CmdBldr.DataAdapter = DA
        CmdBldr.RefreshSchema()

        Try
            DA.Update(DS.Tables("salesord"))
            DS.Tables("salesord").AcceptChanges()

        Catch err As Exception

        End Try

        ' Cleared so the joined query below refills salesord from an empty table.
        DS.Tables("salesord").Rows.Clear()

        'Now I need to make sure the tech number is embedded in the Altref2 field
        'of salesord in case of reassigned task

        SQ = "select * from schedule where startdate <= '" & FormatDateTime(Now, DateFormat.ShortDate) & _
             "' and technum = ?"
        SetCommandText(SQ, Empno)
        DA.SelectCommand = CMD
        CONN.Open()
        DA.Fill(DS, "schedule")
        ' The connection stays open for the whole loop. Each scheduled RefNum gets its TechNum
        ' written into salesord.altref2.
        For Each Dr As DataRow In DS.Tables("schedule").Rows
            SQ = "update salesord set altref2 = ? where transnum = ?"
            SetCommandText(SQ, Convert.ToString(Dr.Item("TechNum")), Convert.ToString(Dr.Item("RefNum")))
            CMD.ExecuteNonQuery()
        Next
        CONN.Close()

        ' DataSet table lookup ignores case, so "SCHEDULE" finds the table filled as "schedule".
        DS.Tables("SCHEDULE").Rows.Clear()

        SQ = "select salesord.transnum,salesord.sysvehid,salesord.custnum,salesord.altref2,custmast.billname,salesord.InProc,"
        SQ += "vehicles.make,vehicles.model,vehicles.unit,salesord.status from salesord "
        SQ += "INNER JOIN "
        SQ += "(VEHICLES INNER JOIN CUSTMAST on CUSTMAST.custnum = VEHICLES.custnum) "
        SQ += "on vehicles.sysvehid = salesord.sysvehid "
        SQ += "where vehicles.sysvehid = salesord.sysvehid "
        SQ += "and (salesord.status = 'ACTIVE') "
        ' Only active orders whose altref2 equals Empno are shown, earliest SchTime first.
        SQ += "and (salesord.altref2 = ?) order by salesord.SchTime"

        CMD.Connection = CONN
        SetCommandText(SQ, Empno)
        DA.SelectCommand = CMD
        CONN.Open()
        DA.Fill(DS, "salesord")
        CONN.Close()

        For Each Dr As DataRow In DS.Tables("salesord").Rows
            ' Parent text always starts with "WO". TV1_NodeMouseClick uses those two characters to
            ' tell an order node from a task node.
            NrParentNode = TV1.Nodes.Add("WO" & Dr.Item("Transnum") & " " & Dr.Item("Make") & " " & _
                                                 Dr.Item("Model") & " : " & Dr.Item("billname"))

            With NrParentNode
                ' InProc drives the check state and color: 0 black, 1 red and checked, 2 green, 3
                ' blue and checked.
                Select Case Dr.Item("InProc")

                    Case 0
                        'No change
                        .Checked = False
                        .ForeColor = Color.Black
                    Case 1
                        'Tech left shop this WO
                        .Checked = True
                        .ForeColor = Color.Red
                    Case 2
                        'Another tech closed this WO returned to sched
                        .Checked = False
                        .ForeColor = Color.Green
                    Case 3
                        'Tech just added another task into this work order
                        .Checked = True
                        .ForeColor = Color.Blue
                End Select
            End With

            ' Child tasks are labor lines of type TN or CC whose status is WAS, PND or ACT.
            SQ = "select * from wo_labor where transnum = ? and (linecode = 'TN' " & _
                 "or linecode = 'CC') and (status = 'WAS' or status = 'PND' or status = 'ACT')" 'Start by reading all tasks they merit having
            SetCommandText(SQ, Convert.ToString(Dr.Item("Transnum")))
            DA.SelectCommand = CMD
            CONN.Open()
            DA.Fill(DS, "tasks")
            CONN.Close()

            'Next I need to match up state of each ditty with STRING MATEs for the tasks of each WO, if any, to see
            'if some of this work has already been done. The initial assumption is nothing has. This manipulation
            'runs into the next
            For Each Ditty As DataRow In DS.Tables("tasks").Rows
                ' The text "transnum-tasknum description" is parsed by TV1_NodeMouseClick: the
                ' text before the "-" gives TransNo and the number after it gives the task.
                SchildNode = TV1.Nodes(NrParentNode.Index).Nodes.Add(Dr.Item("Transnum") & "-" & Ditty.Item("TaskNum") & _
                                                                     " " & Ditty.Item("txtfLD"))
                Select Case Ditty.Item("Status")

                    Case "ACT"  'Active

                        SchildNode.Checked = True
                        SchildNode.ForeColor = Color.Red
                    Case "WAS" 'Another tech closed this WO 

                        SchildNode.Checked = False
                        SchildNode.ForeColor = Color.Green
                    Case Else
                        SchildNode.Checked = False
                End Select

                ' A flag of 1 overrides the status coloring: the task is shown checked and black.
                If Ditty.Item("flag") = 1 Then 'Tech just added another task into this work order
                    SchildNode.Checked = True
                    SchildNode.ForeColor = Color.Black
                End If

            Next 'Task Ditty

            ' Cleared so the next order's tasks do not pile onto this one's.
            DS.Tables("tasks").Rows.Clear()
        Next

        TV1.Visible = True
        TV1.Refresh()


    End Sub

    ''' <summary>
    ''' Left clicks only. A checked node is a log-on request, and an unchecked node is a log-off
    ''' attempt, which is always refused.
    ''' </summary>
    Private Sub TV1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TV1.NodeMouseClick

        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub 'Only interested here in mouse left clicks

        Dim nodeClicked As TreeNode = e.Node

        If nodeClicked.Checked = True Then 'The user wants to punch in to the clicked WO/Task
            ' Whole orders cannot be selected, only their tasks.
            If Mid(nodeClicked.Text, 1, 2) = "WO" Then
                nodeClicked.Checked = False
                MsgBox("OPEN TASK LIST AND SELECT SPECIFIC TASKS")
                TV1.Nodes.Clear()
                ReloadTv1()
                Exit Sub
            End If

            ' The first task fixes TransNo and reveals the log-on button. A task from any other
            ' order clears the tree.
            If Len(TransNo) = 0 Then
                TransNo = Mid(nodeClicked.Text, 1, InStr(nodeClicked.Text, "-") - 1)
                cmdLogSelected.Visible = True
            Else
                If TransNo <> Mid(nodeClicked.Text, 1, InStr(nodeClicked.Text, "-") - 1) Then
                    MsgBox("Invalid punch on another work order.")
                    TV1.Nodes.Clear()
                    Me.Activate()
                    Exit Sub
                End If
            End If

            NewStatCode = "TK"
            ' For "10234-3 Brakes", the task between the "-" and the space is "3", which TwoChar
            ' turns into "03". A second task 5 makes TaskString "0305".
            TaskString += TwoChar(CInt(Split(Mid(nodeClicked.Text, InStr(nodeClicked.Text, "-") + 1), " ")(0)))
            Exit Sub
        ElseIf nodeClicked.ForeColor <> Color.Blue Then 'They are not logged onto this task, so cannot log off now
            nodeClicked.Checked = True
            MsgBox("You are not logged onto this task, and cannot log off it.")
            TV1.Nodes.Clear()
            Me.Activate()
            Exit Sub
        Else 'The user is punching off ("log off") the clicked WO/Task
            'Punching off is not allowed in this manner any more. Tasking is done using salesofc.....
            If Mid(nodeClicked.Text, 1, 2) = "WO" Then
                ' In this branch the node is always unchecked, so this restores its check.
                If nodeClicked.Checked = True Then
                    nodeClicked.Checked = False
                Else
                    nodeClicked.Checked = True
                End If

                MsgBox("You cannot log off an entire work order in this manner.  " & _
                       "Just log on to some other status or job.")
                TV1.Nodes.Clear()
                Me.Activate()
                Exit Sub
            End If

            nodeClicked.Checked = True 'We are not allowing this operation any more. Notify user of a new way
            Me.Refresh()
            SV = "You can no longer log off a task in this manner.  See instructions."
            MsgBox(SV)
            TV1.Nodes.Clear()
            Me.Activate()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Confirms, marks each chosen TN task as ACT, then records a TK punch through ProcessStatChg.
    ''' </summary>
    Private Sub cmdLogSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLogSelected.Click

        SV = "Log on to RO " & TransNo & ", Tasks " & TaskString
        ' Answering No hides the button and drops the selection, so the next task chosen starts a
        ' new one.
        If MsgBox(SV, vbYesNo) = MsgBoxResult.No Then
            cmdLogSelected.Visible = False
            TransNo = "" : TaskString = ""
            Exit Sub
        End If

        If Len(TaskString) > 0 Then

            ' Reads TaskString two characters at a time, e.g. "0305" gives tasks 3 and 5. The
            ' order number is a parameter, while the task number is placed into the SQL text as a
            ' whole number.
            For x = 1 To Len(TaskString) Step 2
                SQ = "update wo_labor set Status = 'ACT' where TransNum = ?" & _
                     " and linecode = 'TN' and tasknum = " & CLng(Mid(TaskString, x, 2))
                SetCommandText(SQ, TransNo)
                CONN.Open()
                CMD.ExecuteNonQuery()
                CONN.Close()
            Next x
        End If

        NewStatCode = "TK" 'We only get in here for a new job or a new task pun on an existing job
        ProcessStatChg()

        If PrevStatCode = "TK" Then IsComplete()

        ' The dialog stays open, so the latest punch is read again: a further punch closes the
        ' task row just opened, not the row Shown loaded.
        DS.Tables("timesheet").Clear()
        SetCommandText(SQTIME, Empno)
        DA.SelectCommand = CMD
        DA.Fill(DS, "timesheet")
        Dr = DS.Tables("timesheet").Rows(0) : PrevStatCode = Dr.Item("DurationCode")

        TV1.Nodes.Clear()
        Me.Activate()
        cmdLogSelected.Visible = False
        TransNo = "" : TaskString = ""

    End Sub

    ''' <summary>
    ''' Same steps as CreateTree, but without the schedule sync and without the altref2 filter. It
    ''' lists every active order, sorted by transnum.
    ''' </summary>
    Private Sub btnViewAllOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewAllOpen.Click
        Dim Cnt As Integer
        Dim NrParentNode, SchildNode As TreeNode

        TV1.Nodes.Clear()

        SQ = "update salesord set inproc = 0"
        CMD.Connection = CONN
        SetCommandText(SQ)
        If CONN.State = ConnectionState.Closed Then CONN.Open()
        CMD.ExecuteNonQuery()
        CONN.Close()

        SQSLOR = "select * from salesord where status = 'ACTIVE'"
        CMD.Connection = CONN
        SetCommandText(SQSLOR)
        DA.SelectCommand = CMD
        CONN.Open()
        DA.Fill(DS, "salesord")
        CONN.Close()

        'Next, determine which are already logged on

        For Each Dr As DataRow In DS.Tables("salesord").Rows
            SQ = "select count (transnum) as ActCnt from wo_labor where transnum = ? and status = 'WAS'"
            SetCommandText(SQ, Convert.ToString(Dr.Item("Transnum")))
            CONN.Open()
            Cnt = CMD.ExecuteScalar
            CONN.Close()

            If Cnt > 0 Then
                Dr.Item("inproc") = 2

            End If

            SQ = "select count (transnum) as ActCnt from wo_labor where transnum = ? and status = 'ACT'"
            SetCommandText(SQ, Convert.ToString(Dr.Item("transnum")))
            CONN.Open()
            Cnt = CMD.ExecuteScalar
            CONN.Close()

            If Cnt > 0 Then
                Dr.Item("inproc") = 1
            End If

        Next 'Dr

        SetCommandText(SQSLOR)
        DA.SelectCommand = CMD
        CmdBldr.DataAdapter = DA
        CmdBldr.RefreshSchema()

        Try
            DA.Update(DS.Tables("salesord"))
            DS.Tables("salesord").AcceptChanges()

        Catch err As Exception

        End Try

        ' Cleared before the joined fill so rows from the plain select are not mixed in.
        DS.Tables("salesord").Rows.Clear()

        SQ = "select salesord.transnum,salesord.sysvehid,salesord.custnum,salesord.altref2,custmast.billname,salesord.InProc,"
        SQ += "vehicles.make,vehicles.model,vehicles.unit,salesord.status from salesord "
        SQ += "INNER JOIN "
        SQ += "(VEHICLES INNER JOIN CUSTMAST on CUSTMAST.custnum = VEHICLES.custnum) "
        SQ += "on vehicles.sysvehid = salesord.sysvehid "
        SQ += "where vehicles.sysvehid = salesord.sysvehid "
        SQ += "and (salesord.status = 'ACTIVE') "
        ' No tech filter here, so another tech's orders also appear and can be checked.
        SQ += "order by transnum"

        CMD.Connection = CONN
        SetCommandText(SQ)
        DA.SelectCommand = CMD
        CONN.Open()
        DA.Fill(DS, "salesord")
        CONN.Close()

        For Each Dr As DataRow In DS.Tables("salesord").Rows
            NrParentNode = TV1.Nodes.Add("WO" & Dr.Item("Transnum") & " " & Dr.Item("Make") & " " & _
                                                 Dr.Item("Model") & " : " & Dr.Item("billname"))

            With NrParentNode
                Select Case Dr.Item("InProc")

                    Case 0
                        'No change
                        .Checked = False
                        .ForeColor = Color.Black
                    Case 1
                        'Tech left shop this WO
                        .Checked = True
                        .ForeColor = Color.Red
                    Case 2
                        'Another tech closed this WO returned to sched
                        .Checked = False
                        .ForeColor = Color.Green
                    Case 3
                        'Tech just added another task into this work order
                        .Checked = True
                        .ForeColor = Color.Blue
                End Select
            End With

            SQ = "select * from wo_labor where transnum = ? and (linecode = 'TN' " & _
                 "or linecode = 'CC') and (status = 'WAS' or status = 'PND' or status = 'ACT')" 'Start by reading all tasks they merit having
            SetCommandText(SQ, Convert.ToString(Dr.Item("Transnum")))
            DA.SelectCommand = CMD
            CONN.Open()
            DA.Fill(DS, "tasks")
            CONN.Close()

            'Next I need to match up state of each ditty with STRING MATEs for the tasks of each WO, if any, to see
            'if some of this work has already been done. The initial assumption is nothing has. This manipulation
            'runs into the next
            For Each Ditty As DataRow In DS.Tables("tasks").Rows
                ' Same "transnum-tasknum description" text as CreateTree, so the click parsing
                ' works on these nodes too.
                SchildNode = TV1.Nodes(NrParentNode.Index).Nodes.Add(Dr.Item("Transnum") & "-" & Ditty.Item("TaskNum") & _
                                                                     " " & Ditty.Item("txtfLD"))
                Select Case Ditty.Item("Status")

                    Case "ACT"  'Active
                        SchildNode.Checked = True
                        SchildNode.ForeColor = Color.Red
                    Case "WAS" 'Another tech closed this WO

                        SchildNode.Checked = False
                        SchildNode.ForeColor = Color.Green
                    Case Else
                        SchildNode.Checked = False
                End Select

                If Ditty.Item("flag") = 1 Then 'Tech just added another task into this work order
                    SchildNode.Checked = True
                    SchildNode.ForeColor = Color.Black
                End If

            Next 'Task Ditty

            ' Cleared so each order's task fill starts empty.
            DS.Tables("tasks").Rows.Clear()
        Next
        Me.Refresh()
        TV1.Visible = True
        TV1.Refresh()
    End Sub
    Public Sub ReloadTv1()
    End Sub

    ''' <summary>
    ''' Pads to two characters so cmdLogSelected can step through TaskString by twos: 7 gives "07"
    ''' and 12 gives "12". Values above 99 give three characters and would shift every later pair.
    ''' </summary>
    Function TwoChar(ByVal NumIn As Integer) As String
        If NumIn > 9 Then
            TwoChar = NumIn
        Else
            TwoChar = "0" & NumIn
        End If
    End Function

    Private Sub SetCommandText(ByVal Text As String, ByVal ParamArray Values() As Object)
        CMD.CommandText = Text
        CMD.Parameters.Clear()
        For i As Integer = 0 To Values.Length - 1
            CMD.Parameters.AddWithValue("@p" & i, Values(i))
        Next
    End Sub



    Sub IsComplete()

    End Sub
    Sub UpDateSched()
    End Sub

    Private Sub DA_RowUpdated(ByVal sender As Object, ByVal e As System.Data.OleDb.OleDbRowUpdatedEventArgs) Handles DA.RowUpdated

    End Sub

End Class
