Imports System.Data.OleDb

''' <summary>
''' Waits on the part-finder window's events: each picked part number runs trafficsetup to fill the
''' header, the grid and the on-hand count, and Escape or Another clears the grid and opens a new
''' finder.
''' </summary>
Public Class dlgPartsTraffic
    Public syspartid As Integer
    Private SQ As String
    Private CMD As New OleDb.OleDbCommand
    Private WithEvents DA As New OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Keeps the "itemlist" and "partstraffic" tables across picks; Fill appends rows, so both are
    ''' emptied before reuse.
    ''' </summary>
    Private DS As New DataSet
    Private WithEvents FindPart As dlgFindPart3
    Private PartNo As String
    Private Reader As OleDb.OleDbDataReader

    ''' <summary>
    ''' The finder opens only once this form is on screen, placed relative to it, and modal, as
    ''' this window is.
    ''' </summary>
    Private Sub dlgPartsTraffic_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        FindPart = New dlgFindPart3("dgPartsTraffic.vb", "bozo", "donkey", "")
        FindPart.Left = Me.Left + 25
        FindPart.Top = Me.Top
        FindPart.Width = 390
        FindPart.Height = 250
        FindPart.ShowDialog()

    End Sub

    ''' <summary>
    ''' Leaving the finder without a pick closes this window too.
    ''' </summary>
    Private Sub FindPart_usrBuggedOut(ByVal Bypass As Boolean) Handles FindPart.usrBuggedOut
        FindPart.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The grid, part number and Another button stay hidden until trafficsetup has loaded the part.
    ''' </summary>
    Private Sub FindPart_usrSelectedPart(ByVal er As String) Handles FindPart.usrSelectedPart
        PartNo = er
        Call trafficsetup()
        FindPart.Close()
        dgTraffic.Visible = True
        txtPartNum.Visible = True
        btnAnother.Visible = True
    End Sub

    ''' <summary>
    ''' Runs three queries in order on the shared CONN, CMD and DA: the part's name, its movements
    ''' newest first, then its on-hand count. The ? placeholders are positional under OLE DB, so the
    ''' parameter name has no effect.
    ''' </summary>
    Public Sub trafficsetup()
        SQ = "select partno, partname from itemlist where partno = ?"
        If CONN.State = ConnectionState.Closed Then CONN.Open()
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        CMD.Parameters.AddWithValue("@partno", PartNo)
        CMD.Connection = CONN
        DA.SelectCommand = CMD
        DA.Fill(DS, "itemlist")
        ' The part must exist in itemlist; with no matching row, Rows(0) raises an exception.
        txtPartNum.Text = DS.Tables("itemlist").Rows(0).Item("partno")
        txtDescription.Text = DS.Tables("itemlist").Rows(0).Item("partname")
        ' Emptied so the next pick's Fill leaves that part's row at index 0.
        DS.Tables("itemlist").Rows.Clear()
        ' On the first call the table does not exist yet.
        If DS.Tables("partstraffic") IsNot Nothing Then DS.Tables("partstraffic").Rows.Clear()
        SQ = "select transdate,vendmast.vendname,transtype,partstraffic.refnum,countchange,costea from partstraffic "
        ' The outer join keeps movements that have no matching vendor, with an empty vendor name.
        SQ = SQ & "left outer join vendmast on vendmast.vendnum = partstraffic.vendnum "
        SQ = SQ & "where partno = ? order BY transdate desc"

        If CONN.State = ConnectionState.Closed Then CONN.Open()
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        CMD.Parameters.AddWithValue("@partno", PartNo)
        CMD.Connection = CONN
        DA.SelectCommand = CMD
        DA.Fill(DS, "partstraffic")
        CONN.Close()
        ' Only the designer columns appear, each bound through its DataPropertyName.
        dgTraffic.AutoGenerateColumns = False
        dgTraffic.DataSource = DS.Tables("partstraffic")
        dgTraffic.Focus()
        If CONN.State = ConnectionState.Closed Then CONN.Open()
        SQ = "SELECT * FROM ITEMLIST WHERE PARTNO = ?"
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        CMD.Parameters.AddWithValue("@partno", PartNo)
        Reader = CMD.ExecuteReader
        Try
            ' If no row is found, the previous part's count stays in the box.
            If Reader.Read Then
                txtCurInv.Text = Reader("onhand")
            End If
        Finally
            Reader.Close()
            CONN.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Escape resets the window like Another.
    ''' </summary>
    Private Sub dgTraffic_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgTraffic.KeyDown
        If e.KeyData = Keys.Escape Then
            ' The grid's data source is detached before its rows are cleared.
            dgTraffic.DataSource = Nothing
            dgTraffic.Rows.Clear()
            DS.Tables("partstraffic").Rows.Clear()
            FindPart = New dlgFindPart3("dgPartsTraffic.vb", "bozo", "donkey", "")
            FindPart.Left = Me.Left
            FindPart.Top = Me.Top
            FindPart.Width = 457
            FindPart.Height = 250
            FindPart.ShowDialog()
            Return
        End If
    End Sub


    Private Sub btnAnother_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnother.Click
        dgTraffic.DataSource = Nothing
        dgTraffic.Rows.Clear()
        DS.Tables("partstraffic").Rows.Clear()
        FindPart = New dlgFindPart3("dlgPartsTraffic", "bubba", "donkee", "")
        FindPart.Left = Me.Left
        FindPart.Top = Me.Top
        FindPart.Width = 457
        FindPart.Height = 250
        FindPart.ShowDialog()
    End Sub

    Private Sub btnExitIcon_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitIcon.Click
        If Not FindPart Is Nothing Then FindPart.Close()
        Me.Close()
    End Sub

End Class
