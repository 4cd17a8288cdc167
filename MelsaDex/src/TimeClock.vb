Option Explicit On

Imports System.Data.OleDb

Public Class TimeClock


    ''' <summary>
    ''' Shared by both queries in RefreshClock: the employee list, then one latest-punch lookup per
    ''' employee. Its text and parameters are reset before each use.
    ''' </summary>
    Private CMD As New OleDbCommand
    ''' <summary>
    ''' Fills DS from whatever query CMD holds when its SelectCommand is set.
    ''' </summary>
    Private WithEvents DA As New OleDbDataAdapter

    ''' <summary>
    ''' Kept for the life of the form. RefreshClock empties its "emplmast" rows before each Fill, so
    ''' repeated refreshes do not append duplicates and push the row index past the 12 grid rows.
    ''' </summary>
    Private DS As New DataSet
    Private SQ As String

    ''' <summary>
    ''' A new dialog is created on every name click, so each click gets a fresh instance.
    ''' </summary>
    Private WithEvents TimeClockTree As dlgTimeClockTree

    ''' <summary>
    ''' Set from the clicked button's Tag and passed on to the dialog.
    ''' </summary>
    Private Empno As String

    Private ViewAllWos As Boolean = False

    ''' <summary>
    ''' ShowTheTree disables the form, and this method is the only shown code that enables it again.
    ''' It runs the Activated steps too: Mono raises no Activated for this form when the dialog closes.
    ''' </summary>
    Public Sub EnableMe()
        Me.Enabled = True
        TimeClock_Activated(Me, EventArgs.Empty)
    End Sub
    Private Sub TimeClock_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The labels are filled at load because the timer's first tick comes only one interval
        ' after it is started.
        lblDay.Text = WeekdayName(Weekday(Now))
        lblDate.Text = FormatDateTime(Now, DateFormat.ShortDate)
        lblTime.Text = FormatDateTime(Now, DateFormat.ShortTime)

    End Sub

    ''' <summary>
    ''' Runs every time the form regains activation. It undoes what ShowTheTree hid, restarts the
    ''' minute timer and rebuilds the status grid, so the list is refreshed after the dialog closes.
    ''' </summary>
    Private Sub TimeClock_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated

        pnlCurStatus.Visible = True
        pnlHeader.Visible = True
        lblMyExit.Visible = True
        ' 60000 ms is one minute, which suits the short-time display since it has no seconds.
        Timer1.Interval = 60000
        Timer1.Enabled = True

        RefreshClock()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        lblDay.Text = WeekdayName(Weekday(Now))
        lblDate.Text = FormatDateTime(Now, DateFormat.ShortDate)
        lblTime.Text = FormatDateTime(Now, DateFormat.ShortTime)

    End Sub

    Private Sub lblMyExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMyExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Row i of the grid always pairs with Button i. Both are filled in the same loop, in the order
    ''' given by "order by shortname".
    ''' </summary>
    Private Sub RefreshClock()
        Dim drX As OleDbDataReader
        Dim i As Integer
        Dim RowString() As String
        Dim EnabledButtons() As Control

        ' Twelve blank rows are added to match the twelve name buttons. A one-element array sets
        ' only the first cell.
        dg1.Rows.Clear()
        For i = 0 To 11
            RowString = New String() {""}
            dg1.Rows.Add(RowString)
        Next

        If DS.Tables("emplmast") IsNot Nothing Then
            DS.Tables("emplmast").Rows.Clear()
        End If

        ' Moves the clock back to its normal spot and hides the colour legend, which ShowTheTree
        ' shows while the dialog is open.
        pnlTime.Left = 902
        pnlTime.Top = 119
        pnlColors.Visible = False

        SQ = "select * from EMPLMAST where active = 1 AND PAYTYPE = 'HOURLY' and ShowOnClock = 1 order by shortname"

        CMD.Connection = CONN
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        DA.SelectCommand = CMD

        ' Opens the connection only if it is closed, so an already open connection is left as it
        ' is.
        If CONN.State = ConnectionState.Closed Then CONN.Open()
        DA.Fill(DS, "emplmast")
        CONN.Close()

        For i = 0 To Math.Min(DS.Tables("emplmast").Rows.Count, dg1.Rows.Count) - 1
            ' Searches child controls too (True), because the buttons sit inside pnlEmplButtons.
            ' If no button has that name, Find returns an empty array and the button update is
            ' skipped.
            EnabledButtons = Me.Controls.Find("Button" & i, True)
            If EnabledButtons.Length > 0 Then
                EnabledButtons(0).Text = DS.Tables("emplmast").Rows(i).Item("shortname")
                EnabledButtons(0).Tag = DS.Tables("emplmast").Rows(i).Item("empno")
                ' Clears the red colour left from a previous click.
                EnabledButtons(0).BackColor = SystemColors.GradientInactiveCaption
            End If

            ' Newest punch first, so the first Read returns the latest entry. For example, a punch
            ' at 2:15 PM on the latest date comes before an 8:00 AM punch on the same date.
            SQ = "select * from timesheet where empno = ? order by punchdate desc, time1 desc"
            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            ' OLE DB binds "?" markers by position, so the parameter name is not used for
            ' matching.
            CMD.Parameters.AddWithValue("@empno", DS.Tables("emplmast").Rows(i).Item("empno"))
            CONN.Open()
            Try
                drX = CMD.ExecuteReader
                ' An employee with no timesheet rows keeps a blank grid row.
                If drX.Read() Then

                    ' Each known code gets a status label plus the punch's date, weekday and time. A
                    ' code not listed here leaves the whole row blank. For "OL", the row reads "Out
                    ' For Lunch" with that punch's date, weekday and short time.
                    Select Case drX.Item("DurationCode")
                        Case "MR", "BL"
                            dg1.Rows(i).Cells(0).Value = "Logged In"
                            dg1.Rows(i).Cells(1).Value = FormatDateTime(drX.Item("punchdate"), DateFormat.ShortDate)
                            dg1.Rows(i).Cells(2).Value = WeekdayName(Weekday(drX.Item("PunchDate")))
                            dg1.Rows(i).Cells(3).Value = FormatDateTime(drX.Item("Time1"), DateFormat.ShortTime)
                        Case "OL"
                            dg1.Rows(i).Cells(0).Value = "Out For Lunch"
                            dg1.Rows(i).Cells(1).Value = FormatDateTime(drX.Item("punchdate"), DateFormat.ShortDate)
                            dg1.Rows(i).Cells(2).Value = WeekdayName(Weekday(drX.Item("PunchDate")))
                            dg1.Rows(i).Cells(3).Value = FormatDateTime(drX.Item("Time1"), DateFormat.ShortTime)
                        Case "ED"
                            dg1.Rows(i).Cells(0).Value = "End Of Day"
                            dg1.Rows(i).Cells(1).Value = FormatDateTime(drX.Item("punchdate"), DateFormat.ShortDate)
                            dg1.Rows(i).Cells(2).Value = WeekdayName(Weekday(drX.Item("PunchDate")))
                            dg1.Rows(i).Cells(3).Value = FormatDateTime(drX.Item("Time1"), DateFormat.ShortTime)
                        Case "CM"
                            dg1.Rows(i).Cells(0).Value = "ClnShp/EquMaint"
                            dg1.Rows(i).Cells(1).Value = FormatDateTime(drX.Item("punchdate"), DateFormat.ShortDate)
                            dg1.Rows(i).Cells(2).Value = WeekdayName(Weekday(drX.Item("PunchDate")))
                            dg1.Rows(i).Cells(3).Value = FormatDateTime(drX.Item("Time1"), DateFormat.ShortTime)
                        Case "PH"
                            dg1.Rows(i).Cells(0).Value = "Calib Smog Machine"
                            dg1.Rows(i).Cells(1).Value = FormatDateTime(drX.Item("punchdate"), DateFormat.ShortDate)
                            dg1.Rows(i).Cells(2).Value = WeekdayName(Weekday(drX.Item("PunchDate")))
                            dg1.Rows(i).Cells(3).Value = FormatDateTime(drX.Item("Time1"), DateFormat.ShortTime)
                        Case "VD"
                            dg1.Rows(i).Cells(0).Value = "Veh Del/Mov Cars"
                            dg1.Rows(i).Cells(1).Value = FormatDateTime(drX.Item("punchdate"), DateFormat.ShortDate)
                            dg1.Rows(i).Cells(2).Value = WeekdayName(Weekday(drX.Item("PunchDate")))
                            dg1.Rows(i).Cells(3).Value = FormatDateTime(drX.Item("Time1"), DateFormat.ShortTime)
                        Case "AD"
                            dg1.Rows(i).Cells(0).Value = "Admin Services"
                            dg1.Rows(i).Cells(1).Value = FormatDateTime(drX.Item("punchdate"), DateFormat.ShortDate)
                            dg1.Rows(i).Cells(2).Value = WeekdayName(Weekday(drX.Item("PunchDate")))
                            dg1.Rows(i).Cells(3).Value = FormatDateTime(drX.Item("Time1"), DateFormat.ShortTime)
                        Case "WO"
                            dg1.Rows(i).Cells(0).Value = "Clean Bathroom"
                            dg1.Rows(i).Cells(1).Value = FormatDateTime(drX.Item("punchdate"), DateFormat.ShortDate)
                            dg1.Rows(i).Cells(2).Value = WeekdayName(Weekday(drX.Item("PunchDate")))
                            dg1.Rows(i).Cells(3).Value = FormatDateTime(drX.Item("Time1"), DateFormat.ShortTime)
                        Case "SL"
                            dg1.Rows(i).Cells(0).Value = "Sales"
                            dg1.Rows(i).Cells(1).Value = FormatDateTime(drX.Item("punchdate"), DateFormat.ShortDate)
                            dg1.Rows(i).Cells(2).Value = WeekdayName(Weekday(drX.Item("PunchDate")))
                            dg1.Rows(i).Cells(3).Value = FormatDateTime(drX.Item("Time1"), DateFormat.ShortTime)
                        Case "TK"
                            ' Only "TK" builds its status from the row itself: the work order, then "
                            ' Tsks ", then the task string.
                            dg1.Rows(i).Cells(0).Value = drX.Item("WORKORDER") & "  Tsks " & drX.Item("TaskString")
                            dg1.Rows(i).Cells(1).Value = FormatDateTime(drX.Item("punchdate"), DateFormat.ShortDate)
                            dg1.Rows(i).Cells(2).Value = WeekdayName(Weekday(drX.Item("PunchDate")))
                            dg1.Rows(i).Cells(3).Value = FormatDateTime(drX.Item("Time1"), DateFormat.ShortTime)

                    End Select
                End If
            Finally
                If drX IsNot Nothing Then drX.Close()
                CONN.Close()
            End Try
        Next
        CONN.Close()
        ' Keeps the first row from showing as highlighted after the rebuild.
        dg1.Rows(0).Selected = False
    End Sub

    ''' <summary>
    ''' One handler serves all twelve buttons, and sender is the button that was clicked. Its
    ''' members are reached late-bound through Object.
    ''' </summary>
    Private Sub Button0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    Button11.Click, Button10.Click, Button9.Click, Button8.Click, Button7.Click, Button6.Click, Button5.Click, _
    Button4.Click, Button3.Click, Button2.Click, Button1.Click, Button0.Click
        Dim thebutton As Object
        thebutton = sender
        ' The red colour marks the chosen employee until the next RefreshClock resets it.
        thebutton.backcolor = Color.Red
        Empno = thebutton.Tag
        Call ShowTheTree()
    End Sub

    ''' <summary>
    ''' Puts the screen in dialog mode: it disables and hides the status views, stops the timer,
    ''' moves the clock and shows the colour legend. Activated and RefreshClock reverse these steps.
    ''' </summary>
    Private Sub ShowTheTree()
        Me.Enabled = False
        pnlHeader.Visible = False
        pnlCurStatus.Visible = False
        lblMyExit.Visible = False
        Timer1.Enabled = False

        pnlTime.Left = 1030
        pnlTime.Top = 75
        pnlColors.Visible = True

        TimeClockTree = New dlgTimeClockTree
        ' Making the dialog an owned form keeps it above this disabled form. Show is modeless, so
        ' this method returns at once.
        AddOwnedForm(TimeClockTree)
        TimeClockTree.Left = Me.Left + 265
        TimeClockTree.Top = Me.Top + 10

        TimeClockTree.Width = 763
        TimeClockTree.Height = 610

        ' Must be set before Show so the dialog opens on the selected employee.
        TimeClockTree.Empno = Empno

        TimeClockTree.Show()

    End Sub
End Class
